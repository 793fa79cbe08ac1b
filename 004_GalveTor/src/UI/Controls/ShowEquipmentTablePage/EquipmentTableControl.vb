' Declares two web controls: a table control for equipment records and the record control it
' expects for each of its child record components. Both expose their child controls as read-only
' properties. Each property searches the control tree by ID on every access, and nothing is
' cached. The table control gets the selected component from its base class, casts it to the
' record-control type and asks that control for its EquipmentRecord. GetRecordControls casts every
' child record component to the same type. Each class narrows Page to BasePage and calls an empty
' AddSpecialEventHookUps from its constructor.
Namespace UI.Controls.ShowEquipmentTablePage

  ''' <summary>
  ''' These designer attributes make the Web Forms designer persist children as controls. They also
  ''' set the toolbox markup to an EquipmentTableControl tag with runat=server.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True), _
   System.Web.UI.ToolboxData("<{0}:EquipmentTableControl runat=server></{0}:EquipmentTableControl>")> _
  Public Class EquipmentTableControl
    Inherits GalveTor.UI.BaseApplicationTableControl

    Public Sub New()
      MyBase.New()
      ' Runs after MyBase.New, so the base control is fully built before any hookups attach.
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This method is empty. The constructor calls it once per instance, so handlers added here are
    ''' wired on every new table control.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub


#Region "Control Inputs"


    ''' <summary>
    ''' Every lookup walks the subtree under Me by ID on each access, so the result follows the
    ''' current control tree. A match of a different type makes CType throw InvalidCastException,
    ''' and a Nothing result is returned as Nothing.
    ''' </summary>
    Public ReadOnly Property EquipmentTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property


    Public ReadOnly Property EquipmentTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property


    ''' <summary>
    ''' This ID resolves to a PagingControl, not a label, so the markup must place that control type
    ''' under EquipmentTotalItems.
    ''' </summary>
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
    ''' Buttons are cast to the IThemeButton interface rather than a concrete class, so any control
    ''' that implements it can sit under this ID. The same holds for the New, Edit, Delete and
    ''' Export buttons below.
    ''' </summary>
    Public ReadOnly Property EquipmentSearchButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentSearchButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property


    ''' <summary>
    ''' EquipmentTypeCodeLabel is a Literal, while EquipmentTypeCodeLabel1 further down is a
    ''' FieldSortControl. The two IDs must stay distinct because each property casts its lookup to
    ''' its own type.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property


    ''' <summary>
    ''' The filter control and its drop-down list are found separately by their own IDs, and this
    ''' class does not link the two. StatusFilter and StatusFilterDropDownList work the same way.
    ''' </summary>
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


    Public ReadOnly Property EquipmentNewButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentNewButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property


    Public ReadOnly Property EquipmentEditButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentEditButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property


    Public ReadOnly Property EquipmentDeleteButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDeleteButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property


    Public ReadOnly Property EquipmentExportButton() As GalveTor.UI.IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentExportButton"), GalveTor.UI.IThemeButton)
      End Get
    End Property


    ''' <summary>
    ''' Pagination is reached through the IPagination interface, so any control implementing it fits
    ''' this ID.
    ''' </summary>
    Public ReadOnly Property EquipmentPagination() As GalveTor.UI.IPagination
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentPagination"), GalveTor.UI.IPagination)
      End Get
    End Property


    ''' <summary>
    ''' Headers that support sorting are typed FieldSortControl, and a different control type under
    ''' one of these IDs makes the getter throw.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property


    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property


    Public ReadOnly Property EquipmentTypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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
    ''' WarrantyCoverageLabel is a plain Literal, unlike the neighbouring FieldSortControl headers,
    ''' so this column exposes no sort control. GeneralNotesLabel is the same.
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


    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property


    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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


#End Region

#Region "Methods"

    ''' <summary>
    ''' Returns Nothing when no record control is selected. Otherwise readWrite is passed unchanged
    ''' to that control's GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
      Dim recCtl As EquipmentTableControlRecordControl = Me.GetSelectedRecordControl()
      If recCtl Is Nothing Then
        Return Nothing
      End If
      Return recCtl.GetRecord(readWrite)
    End Function
    Public Function GetSelectedRecordControl() As EquipmentTableControlRecordControl
      ' The selection comes from the base class's GetSelectedRecordComponent. A Nothing result
      ' stops here before any cast is tried.
      Dim recControl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
      If recControl Is Nothing Then
          Return Nothing
      End If

      ' A selected component that is not an EquipmentTableControlRecordControl makes this CType
      ' throw InvalidCastException.
      Return CType(recControl, EquipmentTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Converts each child record component into the record-control type and keeps the order
    ''' returned by GetChildRecordComponents.
    ''' </summary>
    Public Function GetRecordControls() As EquipmentTableControlRecordControl()
      Dim _recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' VB array declarations take the upper bound, so Length - 1 gives exactly Length slots. For
      ' example, 3 children give indices 0 to 2, and 0 children give an upper bound of -1, which
      ' is an empty array.
      Dim recControls(_recControls.Length - 1) As EquipmentTableControlRecordControl
      Dim i As Integer = 0
      Do While i < _recControls.Length
          ' A child record component of any other type throws InvalidCastException here, and the
          ' whole call fails with no partial array returned.
          recControls(i) = CType(_recControls(i), EquipmentTableControlRecordControl)
          i += 1
      Loop 
      Return recControls
    End Function

#End Region


#Region "Helper Properties"

    ''' <summary>
    ''' Overloads hides the base Page with a version typed as BasePage. A page of another type makes
    ''' the cast throw, while a Nothing page comes back as Nothing.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property


#End Region

  End Class

  ''' <summary>
  ''' Uses the same designer attributes as the table control, with its own toolbox tag for
  ''' EquipmentTableControlRecordControl.
  ''' </summary>
  <System.Web.UI.ToolboxData("<{0}:EquipmentTableControlRecordControl runat=server></{0}:EquipmentTableControlRecordControl>"), _
   System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.PersistChildren(True)> _
  Public Class EquipmentTableControlRecordControl
    Inherits GalveTor.UI.BaseApplicationRecordControl

    Public Sub New()
      MyBase.New()
      ' Runs after MyBase.New, in the same order as in the table control.
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This method is empty, and the constructor calls it once for each record control created.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Control Lookups"


    ''' <summary>
    ''' Record-level edit and view buttons are typed as concrete ImageButton controls, unlike the
    ''' table-level buttons cast to IThemeButton.
    ''' </summary>
    Public ReadOnly Property EquipmentRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property


    Public ReadOnly Property EquipmentRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property


    ''' <summary>
    ''' The record control's radio button is looked up the same way, by ID on each access, and is
    ''' cast to TableControlRadioButton.
    ''' </summary>
    Public ReadOnly Property EquipmentRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
      End Get
    End Property


    ''' <summary>
    ''' Most field values are read-only FieldValueLiteral controls. GeneralNotes is the only
    ''' FieldValueTextBox, and all five validator properties after it are keyed to GeneralNotes.
    ''' </summary>
    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


    ''' <summary>
    ''' GeneralNotes is typed as a FieldValueTextBox. Each of its validators is found by its own ID,
    ''' and this class only exposes them without invoking any of them.
    ''' </summary>
    Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property


    Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property


    Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property


    Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property


    Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property


    Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property


    ''' <summary>
    ''' Status is read-only, a FieldValueLiteral like the other fields except GeneralNotes.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property


#End Region

#Region "Methods"


    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
      ' GetRecordData comes from the base record control and receives readWrite unchanged.
      Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
      ' A missing record is passed back as Nothing, so callers such as GetSelectedRecord must
      ' handle Nothing.
      If rec Is Nothing Then
          Return Nothing
      End If
      ' Any record that is not an EquipmentRecord makes this CType throw InvalidCastException.
      Return CType(rec, GalveTor.Business.EquipmentRecord)
    End Function

#End Region


#Region "Helper Properties"

    ''' <summary>
    ''' Same narrowing as the table control's Page: the cast throws for a page that is not a
    ''' BasePage and passes Nothing through.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region

  End Class

End Namespace
