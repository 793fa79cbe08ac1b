' Gives typed access to the controls inside an equipment table: title and icon, a search box and
' button, description and type-code filters, action buttons, a pager, and column headers. Each
' property looks its control up by ID within this control's subtree every time it is read. Nothing
' is cached, so a property reflects whatever the control tree holds at that moment. The record
' helpers take the selected record component and the child record components from the base table
' and cast them to EquipmentTableControlRecordControl. Through the selected row, the table hands
' out its EquipmentRecord.
Option Strict On
Imports BaseClasses
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports System.ComponentModel

Imports CyveNia.Business
Imports CyveNia.Data
Imports CyveNia.UI
Imports CyveNia.UI.Controls.ShowCustomerPage

Namespace UI.Controls.ShowCustomerPage
  ''' <summary>
  ''' The read-write designer and PersistChildren(True) keep content nested in this tag as real
  ''' child controls rather than as property values, which is what lets the ID lookups below find
  ''' controls declared inside the table markup.
  ''' </summary>
  <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <PersistChildren(True)> _
  <ToolboxData("<{0}:EquipmentTableControl runat=server></{0}:EquipmentTableControl>")> _
  Public Class EquipmentTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' The hook runs from the constructor, before the control is added to a page. Anything wired
    ''' there cannot rely on Page or on child controls declared in markup, since neither exists yet.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Has no body here. It is public and not Overridable, so the constructor always calls this
    ''' class's version even when a subclass declares a method of the same name.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Every accessor in this group works the same way: it searches the subtree for the given ID on
    ''' each read and casts the result with CType. If the ID matches a control of an incompatible
    ''' type, the cast raises InvalidCastException, while a Nothing result passes through as
    ''' Nothing. Callers should check for Nothing before use.
    ''' </summary>
    Public ReadOnly Property EquipmentTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property

    Public ReadOnly Property EquipmentTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    ''' <summary>
    ''' Looked up as a PagingControl, a different type from the IPagination pager further down, so
    ''' the two IDs must stay on controls of their respective types.
    ''' </summary>
    Public ReadOnly Property EquipmentTotalItems() As PagingControl
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTotalItems"), PagingControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentSearchArea() As SearchTextControl
      Get
        Return CType(FindControlRecursively(Me, "EquipmentSearchArea"), SearchTextControl)
      End Get
    End Property

    ''' <summary>
    ''' Typed as the IThemeButton interface, so any control with this ID that implements it is
    ''' accepted, whatever its concrete button class. The same holds for the new, edit, delete and
    ''' export buttons.
    ''' </summary>
    Public ReadOnly Property EquipmentSearchButton() As IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "EquipmentSearchButton"), IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' This Literal is separate from the sortable DescriptionLabel1 below. Each has its own ID and
    ''' its own cast type, so renaming either in markup affects only its own property.
    ''' </summary>
    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property DescriptionFilter() As FieldValueFilterControl
      Get
        Return CType(FindControlRecursively(Me, "DescriptionFilter"), FieldValueFilterControl)
      End Get
    End Property

    ''' <summary>
    ''' The drop-down is looked up by its own ID rather than taken from inside DescriptionFilter, so
    ''' it resolves even if it is placed outside that filter control within this subtree.
    ''' </summary>
    Public ReadOnly Property DescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(FindControlRecursively(Me, "DescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeFilter() As FieldValueFilterControl
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTypeCodeFilter"), FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property EquipmentNewButton() As IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "EquipmentNewButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentEditButton() As IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "EquipmentEditButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentDeleteButton() As IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "EquipmentDeleteButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentExportButton() As IThemeButton
      Get
        Return CType(FindControlRecursively(Me, "EquipmentExportButton"), IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' Cast to the IPagination interface, so any pager control with this ID that implements the
    ''' interface can be swapped in without changing this property.
    ''' </summary>
    Public ReadOnly Property EquipmentPagination() As IPagination
      Get
        Return CType(FindControlRecursively(Me, "EquipmentPagination"), IPagination)
      End Get
    End Property

    ''' <summary>
    ''' From here on, the column headers are FieldSortControl, except WarrantyCoverageLabel,
    ''' ModelNotesLabel and GeneralNotesLabel, which are cast to Literal. Changing a header's
    ''' control type in markup therefore requires changing its cast here as well.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "EquipmentCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DescriptionLabel1() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "DescriptionLabel1"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeLabel1() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "EquipmentTypeCodeLabel1"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ResourceGroupCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ResourceGroupCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property GroupCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "GroupCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property StatusLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "StatusLabel"), FieldSortControl)
      End Get
    End Property

    ''' <summary>
    ''' The lookup string has to match the markup ID character for character, spelling included, for
    ''' the property to return this header.
    ''' </summary>
    Public ReadOnly Property ManufaturerCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ManufaturerCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DepartmentCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "DepartmentCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property LocationCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "LocationCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WorkCenterCodeLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "WorkCenterCodeLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyStartDateLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "WarrantyStartDateLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyEndDateLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "WarrantyEndDateLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyCostLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "WarrantyCostLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property ModelLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ModelLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ModelYearLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "ModelYearLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property SerialNoLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "SerialNoLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PurchaseDateLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "PurchaseDateLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PurchaseAmountLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "PurchaseAmountLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property VendorLabel() As FieldSortControl
      Get
        Return CType(FindControlRecursively(Me, "VendorLabel"), FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when no row is selected; otherwise the selected row control fetches its own
    ''' record. readWrite is passed through unchanged, so choosing between a read-only and an
    ''' editable record is left entirely to the row control.
    ''' </summary>
    Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
      Dim recControl As EquipmentTableControlRecordControl = Me.GetSelectedRecordControl
      If recControl Is Nothing Then Return Nothing
      Return recControl.GetRecord(readWrite)
    End Function

    Public Overloads Function GetSelectedRecordControl() As EquipmentTableControlRecordControl
      ' A selected component of some other type makes CType throw InvalidCastException, and a
      ' Nothing selection comes back as Nothing, which is the case GetSelectedRecord checks for.
      Return CType(MyBase.GetSelectedRecordComponent, EquipmentTableControlRecordControl)
    End Function

    Public Overloads Function GetRecordControls() As EquipmentTableControlRecordControl()
      ' Every record component found under this table is included, so each one must be an
      ' EquipmentTableControlRecordControl or the cast in the loop throws.
      Dim recCtls As BaseClasses.IRecordComponent() = GetChildRecordComponents(Me)
      ' The upper bound is Length - 1. With 3 components the array is list(2), holding indexes 0
      ' to 2; with 0 components it is list(-1), an empty array, so the loop is skipped and an
      ' empty array is returned rather than Nothing.
      Dim list(recCtls.Length - 1) As EquipmentTableControlRecordControl
      For i As Integer = 0 To recCtls.Length - 1
        list(i) = CType(recCtls(i), EquipmentTableControlRecordControl)
      Next
      Return list
    End Function

    ''' <summary>
    ''' Hides the base Page with a BasePage-typed view. It throws InvalidCastException when the
    ''' hosting page is not a BasePage, and returns Nothing before the control is added to a page.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

  End Class

End Namespace
