' Wraps a server-side table of sales-order rows so other code can reach its header, search,
' filter, sort, paging, export and total controls, and can map rows back to typed records. Each
' control accessor searches the control tree for a fixed ID on every read, so the IDs in the page
' markup must match the strings used here exactly. Selection flows from
' GetSelectedRecordComponent, through the cast in GetSelectedRecordControl, to the row control's
' GetRecord. The class declares no fields; everything is looked up live from the control tree.
#Region "Imports statements"

Imports GalveTor.UI.Controls.ShowSalesOrdersTablePage

Imports System
Imports GalveTor.Business
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.ShowSalesOrdersTablePage


#Region "Section 1: Do not modify this section."
''' <summary>
''' ToolboxData supplies the tag template the designer inserts, and the Designer attribute names
''' ReadWriteControlDesigner for design-time editing. PersistChildren(True) makes nested markup be
''' treated as child controls, which is the tree the accessors below search.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:SalesOrdersTableControl runat=server></{0}:SalesOrdersTableControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True)>
Public Class SalesOrdersTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' VB runs the base constructor before this body, so the hook-up routine runs after
        ''' BaseApplicationTableControl has been constructed; the routine body is empty, so
        ''' construction adds no handlers.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public hook for extra event wiring, called once per instance from the constructor;
        ''' anything added here runs before the control joins a page.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 2: Do not modify this section."

#Region "Table Panel Accessors"

        ''' <summary>
        ''' Accessors do not cache; each read repeats a recursive search from this control. CType
        ''' passes Nothing through unchanged, but raises InvalidCastException if the control found
        ''' under this ID is of another type.
        ''' </summary>
        Public ReadOnly Property SalesOrdersTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property SalesOrdersTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The total-items display is typed as a PagingControl, so a markup control of another type
        ''' under this ID fails on the cast rather than returning Nothing.
        ''' </summary>
        Public ReadOnly Property SalesOrdersTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property SalesOrdersSearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersSearchArea"), Global.BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Buttons are cast to the IThemeButton interface rather than a concrete class, so any
        ''' control implementing that interface can carry this ID.
        ''' </summary>
        Public ReadOnly Property SalesOrdersSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersSearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Status1Label, a Literal, and StatusLabel further down, a FieldSortControl, are separate
        ''' controls with distinct IDs; each accessor depends only on its own ID.
        ''' </summary>
        Public ReadOnly Property Status1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The filter control and its drop-down list below are looked up separately and are not
        ''' linked in this code, so each accessor fails or succeeds on its own ID.
        ''' </summary>
        Public ReadOnly Property StatusFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property StatusFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property CustomerTitle1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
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

        Public ReadOnly Property ProductName1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ProductNameFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property ProductNameFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        ''' Cast to IThemeButton like the search button, so only that interface's members are
        ''' available to callers.
        ''' </summary>
        Public ReadOnly Property SalesOrdersExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Pagination is exposed only through the IPagination interface, so callers cannot rely on
        ''' members of the concrete control.
        ''' </summary>
        Public ReadOnly Property SalesOrdersPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOrdersPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' From here the column headers are FieldSortControl instances, one per sortable column;
        ''' the search matches the full ID, so the trailing "1" in OrderNoLabel1 must match the
        ''' markup.
        ''' </summary>
        Public ReadOnly Property OrderNoLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNoLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OrderDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesOfferNoLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOfferNoLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerContactLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ShipDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShipDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SubTotalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubTotalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FreightTotalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreightTotalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OtherTotalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherTotalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GrandTotalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GrandTotalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StatusLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DeliveryDateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DeliveryDateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ProductCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StockCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ProductNameLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property QuantityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QuantityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property UnitCodeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ItemCurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ItemCurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property UnitPriceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitPriceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DiscountRateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DiscountRateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TaxRateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxRateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TotalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TermsDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PaymentMethodLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PaymentMethodLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' Both GrandTotal accessors return TableControlFieldSumLabel instances and are told apart
        ''' only by their IDs.
        ''' </summary>
        Public ReadOnly Property GrandTotalPageTotal() As Global.BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GrandTotalPageTotal"), Global.BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel)
            End Get
        End Property

        Public ReadOnly Property GrandTotalGrandTotal() As Global.BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GrandTotalGrandTotal"), Global.BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel)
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
        ''' Returns the record behind the selected row, or Nothing when no row control is selected;
        ''' readWrite is passed unchanged to the row control's GetRecord.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As SalesOrdersRecord

            ' Going through GetSelectedRecordControl keeps the cast to the sales-order row type in
            ' one place.
            Dim recCtl As SalesOrdersTableControlRecordControl = Me.GetSelectedRecordControl()
            ' The guard means GetRecord is only called on a real row control.
            If Not recCtl Is Nothing Then
                Return recCtl.GetRecord(readWrite)
            End If

            ' Reached when GetSelectedRecordControl yields Nothing, so callers must check the
            ' result before use.
            Return Nothing
        End Function

        ''' <summary>
        ''' Narrows the untyped selected component to this table's row control type.
        ''' </summary>
        Public Function GetSelectedRecordControl() As SalesOrdersTableControlRecordControl
            ' A Nothing result from GetSelectedRecordComponent is passed on as Nothing.
            Dim recComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recComponent Is Nothing Then
                Return Nothing
            End If
            ' If the selected component is some other IRecordComponent type, CType throws
            ' InvalidCastException instead of returning Nothing.
            Return CType(recComponent, SalesOrdersTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Builds a typed array of the row controls found under this table, in the order
        ''' GetChildRecordComponents returns them.
        ''' </summary>
        Public Function GetRecordControls() As SalesOrdersTableControlRecordControl()

            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)

            ' VB array bounds are upper indices, so Length - 1 gives exactly Length slots. For
            ' example, 3 components give recCtrlList(2), with indices 0 to 2; no components give
            ' recCtrlList(-1), an empty array, and the loop body never runs.
            Dim recCtrlList(recList.Length - 1) As SalesOrdersTableControlRecordControl

            Dim i As Integer = 0
            ' The copy goes element by element because the source is typed as IRecordComponent and
            ' each item needs its own cast.
            Do While i < recList.Length
                ' A child record component of another type stops the copy with
                ' InvalidCastException, and no partial array is returned.
                recCtrlList(i) = CType(recList(i), SalesOrdersTableControlRecordControl)
                i = i + 1
            Loop
            Return recCtrlList
        End Function

#End Region

#Region "Page Property"

        ''' <summary>
        ''' Hides the inherited Page with one typed as BasePage, so code in and around this table
        ''' gets BasePage members without casting.
        ''' </summary>
        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' CType raises InvalidCastException if the hosting page does not derive from
                ' BasePage; before the control is added to a page, MyBase.Page is Nothing and
                ' passes through as Nothing.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

#End Region

End Namespace
