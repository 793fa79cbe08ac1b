#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils

Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI
#End Region


Namespace UI.Controls.ShowPurchaseOrdersTablePage

#Region "Section 1: Do not modify this section."

  ''' <summary>
  ''' The table-level control for the purchase orders list. Its properties reach the header, search,
  ''' filter, export, paging and sort-label controls by ID, and its functions map the base class's
  ''' record components back to the row type declared below.
  ''' </summary>
  <System.Web.UI.ToolboxData("<{0}:PurchaseOrdersTableControl runat=server></{0}:PurchaseOrdersTableControl>"), _
   System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True)> _
  Public Class PurchaseOrdersTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Runs AddSpecialEventHookUps once for each instance, during construction, so any wiring put
    ''' there exists before the control is added to a page.
    ''' </summary>
    Public Sub New()
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty here, so constructing this control attaches no extra handlers. Handlers added in this
    ''' body run on every construction.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Each getter searches this control's subtree again on every call and caches nothing. The ID
    ''' string must match the control ID in the markup exactly, so renaming either side alone breaks
    ''' the lookup.
    ''' </summary>
    Public ReadOnly Property PurchaseOrdersTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersTableIcon")
      End Get
    End Property

    Public ReadOnly Property PurchaseOrdersTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersTableTitle")
      End Get
    End Property

    ''' <summary>
    ''' The result is typed as PagingControl, so the control found under this ID has to convert to
    ''' that type for the getter to return it.
    ''' </summary>
    Public ReadOnly Property PurchaseOrdersTotalItems() As PagingControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersTotalItems")
      End Get
    End Property

    Public ReadOnly Property PurchaseOrdersSearchArea() As SearchTextControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersSearchArea")
      End Get
    End Property

    ''' <summary>
    ''' Typed as the IThemeButton interface rather than a concrete button, so any control with this
    ''' ID that implements the interface fits.
    ''' </summary>
    Public ReadOnly Property PurchaseOrdersSearchButton() As IThemeButton
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersSearchButton")
      End Get
    End Property

    Public ReadOnly Property Status1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return MiscUtils.FindControlRecursively(Me, "Status1Label")
      End Get
    End Property

    ''' <summary>
    ''' Status, supplier title and inventory name each come as a trio: a label literal, a
    ''' FieldValueFilterControl and its DropDownList. The same names recur with Status,
    ''' SupplierTitle or InventoryName in front.
    ''' </summary>
    Public ReadOnly Property StatusFilter() As FieldValueFilterControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "StatusFilter")
      End Get
    End Property

    Public ReadOnly Property StatusFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList")
      End Get
    End Property

    Public ReadOnly Property SupplierTitle1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierTitle1Label")
      End Get
    End Property

    Public ReadOnly Property SupplierTitleFilter() As FieldValueFilterControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierTitleFilter")
      End Get
    End Property

    Public ReadOnly Property SupplierTitleFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierTitleFilterDropDownList")
      End Get
    End Property

    Public ReadOnly Property InventoryName1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return MiscUtils.FindControlRecursively(Me, "InventoryName1Label")
      End Get
    End Property

    Public ReadOnly Property InventoryNameFilter() As FieldValueFilterControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "InventoryNameFilter")
      End Get
    End Property

    Public ReadOnly Property InventoryNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return MiscUtils.FindControlRecursively(Me, "InventoryNameFilterDropDownList")
      End Get
    End Property

    Public ReadOnly Property PurchaseOrdersExportButton() As IThemeButton
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersExportButton")
      End Get
    End Property

    ''' <summary>
    ''' Returned as the IPagination interface, so callers see only what that interface exposes of
    ''' the pager.
    ''' </summary>
    Public ReadOnly Property PurchaseOrdersPagination() As IPagination
      Get
        Return MiscUtils.FindControlRecursively(Me, "PurchaseOrdersPagination")
      End Get
    End Property

    ''' <summary>
    ''' From here on, each header label is a FieldSortControl rather than a plain literal. Its ID
    ''' matches the column it heads in the row control, except OrderNoLabel1, which carries a
    ''' trailing 1.
    ''' </summary>
    Public ReadOnly Property OrderNoLabel1() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "OrderNoLabel1")
      End Get
    End Property

    Public ReadOnly Property OrderDateLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "OrderDateLabel")
      End Get
    End Property

    Public ReadOnly Property SupplierCodeLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel")
      End Get
    End Property

    Public ReadOnly Property SupplierTitleLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierTitleLabel")
      End Get
    End Property

    Public ReadOnly Property ShipDateLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "ShipDateLabel")
      End Get
    End Property

    Public ReadOnly Property DeliveryDateLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "DeliveryDateLabel")
      End Get
    End Property

    Public ReadOnly Property StockCodeLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "StockCodeLabel")
      End Get
    End Property

    Public ReadOnly Property InventoryNameLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "InventoryNameLabel")
      End Get
    End Property

    Public ReadOnly Property QuantityLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "QuantityLabel")
      End Get
    End Property

    Public ReadOnly Property UnitNameLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "UnitNameLabel")
      End Get
    End Property

    Public ReadOnly Property ItemCurrencyLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "ItemCurrencyLabel")
      End Get
    End Property

    Public ReadOnly Property UnitPriceLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "UnitPriceLabel")
      End Get
    End Property

    Public ReadOnly Property DiscountRateLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "DiscountRateLabel")
      End Get
    End Property

    Public ReadOnly Property TaxRateLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "TaxRateLabel")
      End Get
    End Property

    ''' <summary>
    ''' Total, like the other column headers, is looked up by ID alone, so its header and its cell
    ''' in the row control are tied only by matching names.
    ''' </summary>
    Public ReadOnly Property TotalLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "TotalLabel")
      End Get
    End Property

    Public ReadOnly Property StatusLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "StatusLabel")
      End Get
    End Property

    Public ReadOnly Property PaymentMethodLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "PaymentMethodLabel")
      End Get
    End Property

    Public ReadOnly Property TermsDescriptionLabel() As FieldSortControl
      Get
        Return MiscUtils.FindControlRecursively(Me, "TermsDescriptionLabel")
      End Get
    End Property


    ''' <summary>
    ''' Chains two steps: GetSelectedRecordControl finds the selected row, and that row's GetRecord
    ''' loads its data. The readWrite flag is passed through unchanged. With no row selected, the
    ''' result is Nothing and no record is read.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.PurchaseOrdersRecord
      Dim recordControl As PurchaseOrdersTableControlRecordControl = GetSelectedRecordControl()
      If recordControl Is Nothing Then
          Return Nothing
      End If
      Return recordControl.GetRecord(readWrite)
    End Function


    ''' <summary>
    ''' GetSelectedRecordComponent comes from the base class. The CType assumes the selected
    ''' component is a PurchaseOrdersTableControlRecordControl, and any other component type makes
    ''' the conversion throw InvalidCastException.
    ''' </summary>
    Public Function GetSelectedRecordControl() As PurchaseOrdersTableControlRecordControl
      Dim component As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
      If component Is Nothing Then
          Return Nothing
      End If
      Return CType(component, PurchaseOrdersTableControlRecordControl)
    End Function


    ''' <summary>
    ''' Converts every child record component into the row type and keeps the order in which
    ''' MiscUtils.GetChildRecordComponents returns them.
    ''' </summary>
    Public Function GetRecordControls() As PurchaseOrdersTableControlRecordControl()
      Dim components As BaseClasses.IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
      ' Sizes the array from the upper bound components.Length - 1. With 3 components that bound
      ' is 2, so the array holds indices 0 to 2. With none it is -1, so an empty array comes back
      ' rather than Nothing.
      Dim recordControls(components.Length - 1) As PurchaseOrdersTableControlRecordControl
      For i As Integer = 0 To components.Length - 1
        ' Each element goes through CType, so one child component of another type makes the whole
        ' call throw instead of skipping that entry.
        recordControls(i) = CType(components(i), PurchaseOrdersTableControlRecordControl)
      Next
      Return recordControls
    End Function
    
    ''' <summary>
    ''' Shadows hides the base Page only when the control is reached through this class's type.
    ''' Through a base-type reference, the base property is used. The getter narrows MyBase.Page to
    ''' BasePage, so the hosting page must be a BasePage for the conversion to succeed.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return MyBase.Page
      End Get
    End Property

  End Class

  ''' <summary>
  ''' Each instance stands for one displayed purchase order row. Its getters find the per-row
  ''' literals by ID, and GetRecord hands back the row's data as a PurchaseOrdersRecord.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.ToolboxData("<{0}:PurchaseOrdersTableControlRecordControl runat=server></{0}:PurchaseOrdersTableControlRecordControl>"), _
   System.Web.UI.PersistChildren(True)> _
  Public Class PurchaseOrdersTableControlRecordControl
      Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Same construction pattern as the table control: the hook method runs once per row instance,
    ''' before the row is placed in any page.
    ''' </summary>
    Public Sub New()
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty, so rows attach no extra handlers on construction.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Every cell getter searches only this row's subtree, so a row finds its own OrderNo literal
    ''' and not another row's. The lookup repeats on each call.
    ''' </summary>
    Public ReadOnly Property OrderNo() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "OrderNo")
      End Get
    End Property

    Public ReadOnly Property OrderDate() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "OrderDate")
      End Get
    End Property

    Public ReadOnly Property SupplierCode() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierCode")
      End Get
    End Property

    Public ReadOnly Property SupplierTitle() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "SupplierTitle")
      End Get
    End Property

    Public ReadOnly Property ShipDate() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "ShipDate")
      End Get
    End Property

    Public ReadOnly Property DeliveryDate() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "DeliveryDate")
      End Get
    End Property

    ''' <summary>
    ''' StockCode and InventoryName are shown as plain literals here. Filtering and sorting on them
    ''' happen only through the table control's filter and sort controls.
    ''' </summary>
    Public ReadOnly Property StockCode() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "StockCode")
      End Get
    End Property

    Public ReadOnly Property InventoryName() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "InventoryName")
      End Get
    End Property

    Public ReadOnly Property Quantity() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "Quantity")
      End Get
    End Property

    Public ReadOnly Property UnitName() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "UnitName")
      End Get
    End Property

    Public ReadOnly Property ItemCurrency() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "ItemCurrency")
      End Get
    End Property

    Public ReadOnly Property UnitPrice() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "UnitPrice")
      End Get
    End Property

    Public ReadOnly Property DiscountRate() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "DiscountRate")
      End Get
    End Property

    Public ReadOnly Property TaxRate() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "TaxRate")
      End Get
    End Property

    ''' <summary>
    ''' The getter only finds the literal. Whatever value it shows is not computed anywhere in this
    ''' class.
    ''' </summary>
    Public ReadOnly Property Total() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "Total")
      End Get
    End Property

    Public ReadOnly Property Status() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "Status")
      End Get
    End Property

    Public ReadOnly Property PaymentMethod() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "PaymentMethod")
      End Get
    End Property

    Public ReadOnly Property TermsDescription() As FieldValueLiteral
      Get
        Return MiscUtils.FindControlRecursively(Me, "TermsDescription")
      End Get
    End Property


    ''' <summary>
    ''' GetRecordData comes from the base class, and readWrite is passed to it unchanged. When it
    ''' returns Nothing, this returns Nothing before the cast. Any other record type makes the CType
    ''' throw InvalidCastException.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.PurchaseOrdersRecord
      Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
      If record Is Nothing Then
          Return Nothing
      End If
      Return CType(record, GalveTor.Business.PurchaseOrdersRecord)
    End Function

    ''' <summary>
    ''' The same Shadows rule applies here: only references typed as this row class see the
    ''' BasePage-typed property. The hosting page must convert to BasePage, or the getter's
    ''' conversion fails.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return MyBase.Page
      End Get
    End Property

  End Class

#End Region

End Namespace
