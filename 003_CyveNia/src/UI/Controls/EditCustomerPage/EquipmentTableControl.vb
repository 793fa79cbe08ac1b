' Exposes the equipment grid of the edit-customer page as one table control, with typed accessors
' for its title, search box, filters, buttons, pager and column headers. Each accessor finds its
' child by ID in the control tree on every call. Row access follows one path: GetSelectedRecord
' asks GetSelectedRecordControl, which casts the component returned by the inherited
' GetSelectedRecordComponent and then reads that row's EquipmentRecord. GetRecordControls casts
' every child record component to the row control type. The Page property narrows the hosting page
' to BasePage for callers that hold this class's type.
Imports System
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports CyveNia.Business


Namespace UI.Controls.EditCustomerPage 

'
' The 'EquipmentTableControl' table-based control.
'
#Region "Table Control Class"

  ''' <summary>
  ''' These attributes only affect design-time tooling: the designer used, keeping nested markup as
  ''' child controls, and the tag inserted from the toolbox. They do not change runtime behaviour.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.PersistChildren(true)> _
  <System.Web.UI.ToolboxData("<{0}:EquipmentTableControl runat=server></{0}:EquipmentTableControl>")> _
  Public Class EquipmentTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Every instance runs AddSpecialEventHookUps during construction, before any child controls
    ''' from markup are added. A hook-up placed there cannot depend on the controls that the
    ''' accessor properties below look up.
    ''' </summary>
    Public Sub New() 
      Me.AddSpecialEventHookUps()
	End Sub

    Public Sub AddSpecialEventHookUps()
      ' The constructor will call this method to add any special event hook-ups.
    
    End Sub
 
    ''' <summary>
    ''' Each accessor in this group works the same way. It searches recursively under this control
    ''' for a child with the given ID and casts the match to the declared type. Nothing is cached,
    ''' so every read walks the tree again.
    ''' </summary>
    Public ReadOnly Property EquipmentTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' If the lookup yields Nothing, CType passes Nothing through and the caller gets Nothing.
        ' If a control with this ID exists but has another type, CType throws
        ' InvalidCastException.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property

    Public ReadOnly Property EquipmentTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property EquipmentTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
      End Get
    End Property

    ''' <summary>
    ''' The cast is to the IThemeButton interface, so any control that implements it can fill this
    ''' slot, whatever its concrete class.
    ''' </summary>
    Public ReadOnly Property EquipmentSearchButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    ''' <summary>
    ''' The filter control and its drop-down list are looked up separately by their own IDs. Code
    ''' that reads the selected filter value can use either one, and renaming one ID in markup does
    ''' not affect the other lookup.
    ''' </summary>
    Public ReadOnly Property DescriptionFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property DescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property EquipmentAddButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentAddButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentEditButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentEditButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentDeleteButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDeleteButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentSaveButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSaveButton"), IThemeButton)
      End Get
    End Property

    Public ReadOnly Property EquipmentExportButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentExportButton"), IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' As with the buttons, the pager is reached through the IPagination interface, so it is not
    ''' tied to one concrete pager class.
    ''' </summary>
    Public ReadOnly Property EquipmentPagination() As IPagination
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentPagination"), IPagination)
      End Get
    End Property

    ''' <summary>
    ''' From here on, most column headers are FieldSortControl instances and so can take part in
    ''' sorting. The few typed as Literal, such as WarrantyCoverageLabel and the notes labels, are
    ''' plain text headers.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ResourceGroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ManufaturerCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property LocationCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WorkCenterCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    ''' <summary>
    ''' This header is a Literal rather than a FieldSortControl, so code that handles sort headers
    ''' cannot treat it as one without a cast error.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PurchaseAmountLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property


    ''' <summary>
    ''' readWrite is passed unchanged to the row control's GetRecord, so the caller decides which
    ''' mode of record it gets.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
      Dim recControl As EquipmentTableControlRecordControl = Me.GetSelectedRecordControl()
      ' This returns Nothing when no row is selected, so callers must check the result before
      ' using it. Neither GetRecord nor the database is called in that case.
      If recControl Is Nothing Then Return Nothing
      Return recControl.GetRecord(readWrite)
    End Function

    ' Get the RecordControl in the selected row.
    Public Function GetSelectedRecordControl() As EquipmentTableControlRecordControl
        ' Finding the selected row is left to the inherited GetSelectedRecordComponent. This
        ' method only narrows that result to this table's row control type.
        Dim recComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recComponent Is Nothing Then Return Nothing
        ' A selected component of any other IRecordComponent type makes this cast throw
        ' InvalidCastException rather than return Nothing.
        Return CType(recComponent, EquipmentTableControlRecordControl)
    End Function
    
    Public Function GetRecordControls() As EquipmentTableControlRecordControl()
      ' The array comes from a search under this control for record components, in the order the
      ' helper returns them. That order is kept in the result.
      Dim recControls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' VB array bounds are inclusive, so the upper bound is Length minus one. With three row
      ' components, ret(2) holds indexes 0 to 2. With none, ret(-1) creates an empty array, so the
      ' method returns a zero-length array, not Nothing.
      Dim ret(recControls.Length - 1) As EquipmentTableControlRecordControl
      For index As Integer = 0 To recControls.Length - 1
        ' Each element is cast on its own. If any child record component is not an
        ' EquipmentTableControlRecordControl, the loop throws on that element and no array is
        ' returned.
        ret(index) = CType(recControls(index), EquipmentTableControlRecordControl)
      Next
      Return ret
    End Function

    ''' <summary>
    ''' Shadows hides the base Page rather than overriding it. Code that reaches this control
    ''' through a base-class reference still gets the ordinary Page, and only code typed as
    ''' EquipmentTableControl sees BasePage.
    ''' </summary>
    Shadows Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' If the hosting page does not derive from BasePage, this cast throws
            ' InvalidCastException on every read. If the control is not yet on a page, MyBase.Page
            ' is Nothing and Nothing is returned.
            return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
End Class

#End Region

End Namespace
