' Drives the production orders table on its page. It reaches the table's title, icon, item count,
' search box and button, inventory-name and status filters, export button, pagination and sortable
' column headers by their IDs. Every property repeats its search through FindControlRecursively on
' each access and casts the result, so nothing is cached and a lookup can only succeed once the
' child controls exist. The helper functions work with the row type
' ProductionOrdersTableControlRecordControl: GetSelectedRecord goes from the selected row control
' to its record, and GetRecordControls returns every child row as that type.
Imports System
Imports GalveTor.Business
Imports GalveTor.Data
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.ShowProductionOrdersTablePage

    ''' <summary>
    ''' ToolboxData gives the markup inserted when the control is dropped from the toolbox, with {0}
    ''' replaced by the tag prefix. PersistChildren(True) makes nested markup persist as child
    ''' controls instead of as properties.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:ProductionOrdersTableControl runat=server></{0}:ProductionOrdersTableControl>"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class ProductionOrdersTableControl
        Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' The constructor only calls the hook below, so anything added to it runs during
        ''' construction. At that point the control is not yet in a page's control tree and Page is
        ''' still Nothing.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook. Whatever is wired up here cannot rely on child controls or the page, because
        ''' it runs from the constructor before either is available.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
#End Region

#Region "Generated Component Properties"

        ''' <summary>
        ''' Every property in this region works the same way. The control with the given ID is
        ''' searched for from this table control on each access and cast with CType. A found control
        ''' of a different type raises InvalidCastException, and a Nothing result stays Nothing.
        ''' </summary>
        Public ReadOnly Property ProductionOrdersTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property


        Public ReadOnly Property ProductionOrdersTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property ProductionOrdersTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property


        Public ReadOnly Property ProductionOrdersSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property


        ''' <summary>
        ''' Cast to the IThemeButton interface rather than a concrete button class, so any control
        ''' implementing it can carry this ID.
        ''' </summary>
        Public ReadOnly Property ProductionOrdersSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersSearchButton"), IThemeButton)
            End Get
        End Property


        Public ReadOnly Property InventoryName1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryName1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' The filter control and its drop-down list are looked up under separate IDs, so renaming
        ''' either one in markup affects only its own property here.
        ''' </summary>
        Public ReadOnly Property InventoryNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property


        Public ReadOnly Property InventoryNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property


        Public ReadOnly Property Status1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property StatusFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property


        Public ReadOnly Property StatusFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property


        Public ReadOnly Property ProductionOrdersExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersExportButton"), IThemeButton)
            End Get
        End Property


        ''' <summary>
        ''' Typed as the IPagination interface, so callers reach the paging control only through
        ''' that interface's members.
        ''' </summary>
        Public ReadOnly Property ProductionOrdersPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductionOrdersPagination"), IPagination)
            End Get
        End Property


        ''' <summary>
        ''' All header properties from here to the end of the region return FieldSortControl and
        ''' differ only in the ID searched for. WorkOrderNoLabel1 keeps its ID exactly as written,
        ''' trailing digit included.
        ''' </summary>
        Public ReadOnly Property WorkOrderNoLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkOrderNoLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property StockCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property InventoryNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property PartCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property QuantityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QuantityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property UnitNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property RoutingCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoutingCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property RoutingDescriptionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoutingDescriptionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property LotNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property DepartmentNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property ScheduledDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property StartDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#End Region

#Region "Helper Properties"

        ''' <summary>
        ''' Shadows hides the base member of the same name, so a caller holding this control through
        ''' a base-class reference gets the base version, not this typed one. Returns Nothing when
        ''' no row is selected; otherwise returns the selected row's record, with readWrite passed
        ''' on to that row's GetRecord.
        ''' </summary>
        Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductionOrdersRecord

            Dim recControl As ProductionOrdersTableControlRecordControl = Me.GetSelectedRecordControl()
            If recControl Is Nothing Then
                Return Nothing
            End If
            Return recControl.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Casts whatever component the base reports as selected to this page's row type. Nothing
        ''' stays Nothing, and a selected component of another type raises InvalidCastException.
        ''' </summary>
        Public Shadows Function GetSelectedRecordControl() As GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControlRecordControl

            Return CType(Me.GetSelectedRecordComponent(),GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControlRecordControl)
        End Function


        ''' <summary>
        ''' Builds a typed array from the untyped list of child record components, keeping the
        ''' list's order.
        ''' </summary>
        Public Shadows Function GetRecordControls() As GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControlRecordControl()

            Dim _recordControls() As GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControlRecordControl
            Dim recCtl As BaseClasses.IRecordComponent
            Dim _recordControlsList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' ReDim takes an upper bound, hence Length-1. Three children give ReDim(2), which
            ' means indices 0 to 2, and an empty list gives ReDim(-1), which is a zero-length
            ' array.
            ReDim _recordControls(_recordControlsList.Length-1)
            Dim i As Integer = 0
            ' Each child is cast in turn. One that is not a
            ' ProductionOrdersTableControlRecordControl raises InvalidCastException, and no array
            ' is returned.
            For Each recCtl in _recordControlsList
                _recordControls(i) = CType(recCtl, GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControlRecordControl)
                i = i + 1
            Next
            Return _recordControls
        End Function


        ''' <summary>
        ''' Shadows the inherited Page to return it as BasePage. A page of another type raises
        ''' InvalidCastException, and before the control is on a page the result is Nothing.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
