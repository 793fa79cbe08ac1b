' Wraps a server-side table of warehouse-receipt rows, giving typed access to its title, search
' box, field filters with their drop-down lists, sortable column headers, paging and export
' controls. Each accessor finds its control by a fixed ID through a recursive search on every
' read, so renaming an ID in the markup silently breaks only that accessor. Row access runs from
' GetSelectedRecordComponent or GetChildRecordComponents, through casts to the receipt row control
' type, and then to GetRecord. The class declares no fields.
#Region "Imports statements"

Imports GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage

Imports System
Imports GalveTor.Business
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.ShowWarehouseReceiptsTablePage


#Region "Section 1: Do not modify this section."
''' <summary>
''' The designer attributes and PersistChildren(True) make nested markup be treated as child
''' controls; that is the tree every accessor below searches.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.ToolboxData("<{0}:WarehouseReceiptsTableControl runat=server></{0}:WarehouseReceiptsTableControl>"), System.Web.UI.PersistChildren(True)>
Public Class WarehouseReceiptsTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The base constructor runs first, then this body calls the hook-up routine, which is
        ''' currently empty.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public hook for extra event wiring, run once per instance from the constructor; it adds
        ''' nothing as written.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 2: Do not modify this section."

#Region "Table Panel Accessors"

        ''' <summary>
        ''' Lookups are not cached. A missing ID yields Nothing through CType, but a control of
        ''' another type under this ID raises InvalidCastException.
        ''' </summary>
        Public ReadOnly Property WarehouseReceiptsTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property WarehouseReceiptsTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarehouseReceiptsTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property WarehouseReceiptsSearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsSearchArea"), Global.BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Cast to the IThemeButton interface, so any control implementing it may carry this ID.
        ''' </summary>
        Public ReadOnly Property WarehouseReceiptsSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsSearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' ReceiptNoLabel here is a Literal, while ReceiptNoLabel1 further down is a
        ''' FieldSortControl; the two are distinct controls and each needs its own ID in the markup.
        ''' </summary>
        Public ReadOnly Property ReceiptNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Location1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Location1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each filter control and its drop-down list are fetched by separate IDs, and this code
        ''' does not tie them together.
        ''' </summary>
        Public ReadOnly Property ReceiptNoFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptNoFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property ReceiptNoFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptNoFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property LocationFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property LocationFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property WaybillNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WaybillNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WaybillNoFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WaybillNoFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property WaybillNoFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WaybillNoFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property InventoryName1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryName1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property InventoryNameFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property InventoryNameFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property WarehouseReceiptsExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Exposed only as IPagination, so callers work through that interface rather than a
        ''' concrete type.
        ''' </summary>
        Public ReadOnly Property WarehouseReceiptsPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseReceiptsPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' Column headers from here on are FieldSortControl instances; the full ID, including the
        ''' trailing "1", must match the markup.
        ''' </summary>
        Public ReadOnly Property ReceiptNoLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptNoLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WaybillNoLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WaybillNoLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TransactionTypeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TransactionTypeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ReceiptDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property LotNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LotNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StockCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property InventoryNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InventoryNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PackageNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PackageNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property QuantityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QuantityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property UnitNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WarehouseNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarehouseNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property LocationLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TypeNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SupplierTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The supplier and customer filters sit among the sort headers here, but they are looked
        ''' up the same way as the filters above.
        ''' </summary>
        Public ReadOnly Property SupplierTitleFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitleFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property SupplierTitleFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTitleFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property CustomerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTitleFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTitleFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property ReceiptDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReceiptDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#End Region

#Region "Button Event Handler Accessors"


#End Region

#Region "Callback handler accessors"


#End Region

#Region "Control Accessors"

#End Region

#Region "Code Behind Properties"

#End Region

#Region "GetSelectedRecord Functions"

        ''' <summary>
        ''' Yields the selected receipt row's record, or Nothing if no row control is selected;
        ''' readWrite goes straight through to GetRecord.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As WarehouseReceiptsRecord

            ' All casting is delegated to GetSelectedRecordControl, so this method sees only a
            ' typed row control or Nothing.
            Dim recCtl As WarehouseReceiptsTableControlRecordControl = Me.GetSelectedRecordControl()
            ' Without this check, GetRecord would be called on Nothing when nothing is selected.
            If Not recCtl Is Nothing Then
                Return recCtl.GetRecord(readWrite)
            End If

            Return Nothing
        End Function

        ''' <summary>
        ''' Converts the untyped selected component into this table's receipt row control.
        ''' </summary>
        Public Function GetSelectedRecordControl() As WarehouseReceiptsTableControlRecordControl
            ' When GetSelectedRecordComponent yields Nothing, that Nothing is returned directly.
            Dim recComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recComponent Is Nothing Then
                Return Nothing
            End If
            ' A selected component of any other type causes InvalidCastException here rather than
            ' a Nothing result.
            Return CType(recComponent, WarehouseReceiptsTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Returns every child record component as a receipt row control, preserving the order
        ''' GetChildRecordComponents gives.
        ''' </summary>
        Public Function GetRecordControls() As WarehouseReceiptsTableControlRecordControl()

            ' The search starts from this table control, so only record components beneath it are
            ' collected.
            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)

            ' Declaring recCtrlList(recList.Length - 1) gives exactly Length elements. For
            ' example, 5 components give indices 0 to 4; zero components give recCtrlList(-1),
            ' which is a valid empty array.
            Dim recCtrlList(recList.Length - 1) As WarehouseReceiptsTableControlRecordControl

            Dim i As Integer = 0
            ' The loop index runs from 0 to Length - 1, matching the array bounds set above, so no
            ' element is skipped or overrun.
            Do While i < recList.Length
                ' Each element needs its own cast because the source array is typed as
                ' IRecordComponent; one child of another type aborts the whole call with
                ' InvalidCastException.
                recCtrlList(i) = CType(recList(i), WarehouseReceiptsTableControlRecordControl)
                i = i + 1
            Loop
            Return recCtrlList
        End Function

#End Region

#Region "Page Property"

        ''' <summary>
        ''' Replaces the inherited Page with a BasePage-typed version for code working with this
        ''' table.
        ''' </summary>
        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException if the hosting page is not a BasePage; before the
                ' control is added to a page, Nothing passes through.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

#End Region

End Namespace
