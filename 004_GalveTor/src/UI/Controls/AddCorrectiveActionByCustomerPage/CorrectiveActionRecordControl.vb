' Binds one corrective action record to a page section and gives typed, by-name access to the
' controls that show and edit its fields. GetRecord takes the record data held by the inherited
' base control and hands it back as a CorrectiveActionRecord. Each helper property looks up one
' child control by its string ID with MiscUtils.FindControlRecursively every time it is read and
' casts the result, so nothing is cached and no state is kept here beyond what the base class
' holds. Most editable fields come as a group: a label literal, an input control, and a set of
' validators that share the input's ID as a prefix.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.AddCorrectiveActionByCustomerPage

#End Region

#Region "Section 1: Class definition"

  ''' <summary>
  ''' The designer and toolbox attributes only affect design-time tooling, while
  ''' PersistChildren(True) keeps nested markup as child controls, which the recursive lookups below
  ''' depend on to find the field controls.
  ''' </summary>
  <System.Web.UI.PersistChildren(True), _
   System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.ToolboxData("<{0}:CorrectiveActionRecordControl runat=server></{0}:CorrectiveActionRecordControl>")> _
  Public Class CorrectiveActionRecordControl
    Inherits BaseApplicationRecordControl

#End Region

#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' Runs the hook-up routine while the control is being built, so any handlers placed there
    ''' exist before the page lifecycle raises events on this control.
    ''' </summary>
    Public Sub New()
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Public and parameterless, so code placed here also runs again if someone calls it directly
    ''' after construction; handlers added here twice would fire twice.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Section 3: Do not modify this section."

    ' Provides easy access to the Page object as an BasePage object
    ' instead of the default base type
    Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' Hides the inherited Page by name so callers get the BasePage type without casting.
        ' Before the control is added to a page the base value is Nothing and this returns
        ' Nothing; if the hosting page is not a BasePage, CType throws InvalidCastException.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region

#Region "Section 4: Do not modify this section."

    ' Returns an CorrectiveActionRecord object for the corresponding
    ' row of data in the Database, instead of the default base type.
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord

      ' The readWrite flag is passed through unchanged, so whether the caller gets a record it may
      ' edit is decided by the base class's GetRecordData, not here.
      Dim c As BaseClasses.IRecord = GetRecordData(readWrite)
      ' The early return keeps CType from being the only guard: callers get Nothing, not an
      ' exception, when there is no record, so they must test the result before reading fields.
      If c Is Nothing Then
        Return Nothing
      End If
      ' The base hands back the general IRecord interface; this narrows it to
      ' CorrectiveActionRecord. For example, if GetRecordData returned some other IRecord type,
      ' this line would throw InvalidCastException, not return Nothing.
      Return CType(c, GalveTor.Business.CorrectiveActionRecord)

    End Function

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Every helper property below follows one pattern: look up the child by its exact ID string,
    ''' then cast. The ID must match the control's ID in the markup character for character; if a
    ''' control is renamed there, the matching string here must change too.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionDialogIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' Each read walks the control tree again, so code that touches the same control many times
        ' in one method should copy it into a local variable first.
        Return CType(MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
  
    Public ReadOnly Property CorrectiveActionDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' The name is in brackets because Type is a reserved word in Visual Basic; callers write
    ''' Me.Type or Me.[Type] to reach it.
    ''' </summary>
    Public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        ' The field shows as a FieldValueLiteral, so on this page it is display only and has no
        ' validators in this class.
        Return CType(MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ActionTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' ActionType is a drop-down, so its group has required, field value, record-level custom and
    ''' custom validators but no max-length validator, unlike the text box fields.
    ''' </summary>
    Public ReadOnly Property ActionType() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionType"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
      End Get
    End Property
  
    ''' <summary>
    ''' The validator properties for each field only expose the controls; what each one checks and
    ''' when it runs is set in the markup and in the BaseClasses validator types, not in this class.
    ''' </summary>
    Public ReadOnly Property ActionTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' Each field that takes input has its own FieldValueValidator, found by the field ID with the
    ''' suffix FieldValueValidator.
    ''' </summary>
    Public ReadOnly Property ActionTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' The RecordControlCustomValidator and the plain CustomValidator are separate controls with
    ''' separate IDs; code that sets an error message on one does not affect the other.
    ''' </summary>
    Public ReadOnly Property ActionTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' If the markup gives this ID to a control of another type, the cast throws
    ''' InvalidCastException when this property is read, not when the page loads.
    ''' </summary>
    Public ReadOnly Property ActionTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActionTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorsCompanyLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' OriginatorsCompany and Originator are both text boxes with the full five-validator group, so
    ''' they follow the same naming scheme: field ID plus RequiredFieldValidator,
    ''' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator and
    ''' CustomValidator.
    ''' </summary>
    Public ReadOnly Property OriginatorsCompany() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompany"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorsCompanyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' Each text box field has its own TextBoxMaxLengthValidator; the length it enforces is set
    ''' where the control is declared, not here.
    ''' </summary>
    Public ReadOnly Property OriginatorsCompanyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorsCompanyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorsCompanyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorsCompanyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' The lookup searches recursively from this control, so an ID such as Originator must be
    ''' unique within this record control's subtree for the first match to be the intended one.
    ''' </summary>
    Public ReadOnly Property Originator() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Originator"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property OriginatorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OriginatorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' CategoryID is a drop-down like ActionType and has the same four validators with no
    ''' max-length check.
    ''' </summary>
    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
      End Get
    End Property
  
    Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' CategoryIDFvLlsHyperLink is a GalveTor.UI control type, not a BaseClasses one; it sits next
    ''' to the CategoryID drop-down and is found by the drop-down's ID with the suffix
    ''' FvLlsHyperLink.
    ''' </summary>
    Public ReadOnly Property CategoryIDFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' SubjectOfCAR is a text box with the full validator group; the five properties after it keep
    ''' the field-ID-plus-suffix naming used throughout this class.
    ''' </summary>
    Public ReadOnly Property SubjectOfCAR() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCAR"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property SubjectOfCARCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SubjectOfCARCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ActivatingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActivatingDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' ActivatingDate is a FieldValueLiteral with only a label beside it, so this control does not
    ''' offer it for editing.
    ''' </summary>
    Public ReadOnly Property ActivatingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ActivatingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' ResponseRequiredDate is held in a text box, so a date is typed as text here and has a
    ''' max-length validator like the other text fields; how the text becomes a date is left to the
    ''' field value and custom validators.
    ''' </summary>
    Public ReadOnly Property ResponseRequiredDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ResponseRequiredDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' ResponseRequiredDateFvDsHyperLink is another GalveTor.UI control type, paired with the
    ''' ResponseRequiredDate text box by ID prefix.
    ''' </summary>
    Public ReadOnly Property ResponseRequiredDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
      End Get
    End Property
  
    Public ReadOnly Property PartNoLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' PartNo follows the same text box pattern, with label, input and five validators found by
    ''' prefixed IDs.
    ''' </summary>
    Public ReadOnly Property PartNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property PartNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property PartNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property PartNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property PartNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property PartNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PartNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' ConcernDetails has the same validator group as the shorter text fields, so its length limit
    ''' comes only from its own TextBoxMaxLengthValidator setting.
    ''' </summary>
    Public ReadOnly Property ConcernDetails() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetails"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property ConcernDetailsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ConcernDetailsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' InspectionReportNo is the last editable field in this class and keeps the same
    ''' five-validator pattern as the other text boxes.
    ''' </summary>
    Public ReadOnly Property InspectionReportNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property InspectionReportNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InspectionReportNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' Status is a FieldValueLiteral with only a label, so like Type and ActivatingDate it is shown
    ''' but not edited through this control.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

#End Region

  End Class

End Namespace
