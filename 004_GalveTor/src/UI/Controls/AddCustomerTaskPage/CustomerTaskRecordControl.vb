Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.AddCustomerTaskPage

''' <summary>
''' PersistChildren(True) makes the designer write nested content back as child controls rather than
''' as properties.
''' </summary>
<ToolboxData("<{0}:CustomerTaskRecordControl runat=server></{0}:CustomerTaskRecordControl>"), _
 PersistChildren(True), _
 Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CustomerTaskRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' This runs while the object is being constructed, before it joins a page. Anything hooked up
  ''' here cannot use Page, and the child controls below have not been added yet.
  ''' </summary>
  Public Sub New()
    ' The call binds to this class's own AddSpecialEventHookUps, which is not Overridable, so a
    ' derived class cannot substitute its own version for this constructor step.
    AddSpecialEventHookUps()
  End Sub

#Region "Serialization"

  ''' <summary>
  ''' This wires nothing at present. Controls are rebuilt on every request, so any handler added
  ''' here is attached afresh for each new instance.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

#End Region

#Region "Control Properties."

  ''' <summary>
  ''' Each control property in this region searches the control tree by ID on every access and keeps
  ''' no reference. Read one into a local variable when it is used many times. The ID string must
  ''' match the markup ID exactly. If a control with that ID has a different type, the CType cast
  ''' throws InvalidCastException.
  ''' </summary>
  Public ReadOnly Property CustomerTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' If the search yields Nothing, CType passes Nothing through without error, so a missing or
      ' misspelled ID surfaces later as a NullReferenceException where the result is used, not
      ' here.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  ''' <summary>
  ''' The dialog icon and title have no validator properties in this region, so they only display
  ''' content and take no part in validating the record.
  ''' </summary>
  Public ReadOnly Property CustomerTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Each field below follows the same order: a caption Literal named with the suffix Label, then
  ''' the value control, then its validators. Keeping that order makes a missing member easy to
  ''' spot.
  ''' </summary>
  Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' TaskID is a display-only literal with no validators, so its value is shown but never entered
  ''' on this screen.
  ''' </summary>
  Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' TaskID is typed as FieldValueLiteral rather than FieldValueTextBox, and no validator
      ' property in this region is keyed to it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The caption for the date field is a plain Literal, not a field-value control, so it
      ' carries no record value of its own.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Each entered text field carries the same set of validators: required, maximum length, field
  ''' value, record-control custom and plain custom. Keep the set in step when adding a field.
  ''' </summary>
  Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The date is held in a FieldValueTextBox, a text control rather than a date-specific type,
      ' so any format checks rest on the validators that follow rather than on the control.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Every TaskDate validator ID is the field ID followed by the validator type name. Renaming
      ' TaskDate in markup means renaming all five IDs and these string literals together, or the
      ' lookups stop finding them.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The text fields have this maximum-length validator, but the drop-down does not, so a field
      ' changed from text box to drop-down, or back, also gains or loses this property.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' The field-value validator is a separate control from the required validator, so both IDs
      ' must be present in markup for both properties to resolve.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' The record-control custom validator and the plain custom validator below are distinct
      ' types with distinct IDs. A field exposes both, so both must exist in markup.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' CustomValidator here is the BaseClasses.Web.UI.WebControls type, fully qualified like the
      ' others, so it does not clash with any other validator type of the same short name.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
    Get
      ' The type FvDsHyperLink is written without a namespace, so it resolves through this
      ' namespace or the Imports at the top. TaskDate is the only field here with this link type.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' CustomerCodeLabel follows the same caption-then-value pattern as the date field, with
      ' CustomerCode as its value control.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Customer code is a drop-down, so unlike the text fields it has no maximum-length validator.
  ''' </summary>
  Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      ' A FieldValueDropDown holds a selection rather than free text. That is why the validator
      ' set after it is shorter than that of the text fields.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' A field copied from CustomerCode gets four validator properties: required, field value,
      ' record-control custom and plain custom. A field copied from a text field gets five.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' The drop-down's field-value validator uses the same naming rule as the text fields, so the
      ' ID is CustomerCode followed by FieldValueValidator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      ' Both custom validators on the drop-down use the same ID pattern as those on the text
      ' fields, so a search across fields for RecordControlCustomValidator finds every one.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerCodeFvLlsHyperLink() As FvLlsHyperLink
    Get
      ' FvLlsHyperLink, like FvDsHyperLink above, is written without a namespace. CustomerCode is
      ' the only field here that has it.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFvLlsHyperLink"), FvLlsHyperLink)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' TaskDescription starts the run of text fields that have no hyperlink property. The same
      ' holds for CustomerContact, SalesRepresentative and Explanations.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' TaskDescription is a FieldValueTextBox with the full set of five validators, the same
      ' shape as TaskDate apart from the hyperlink.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Each text field has its own max-length validator with its own ID, so the limit for one
      ' field can differ from another without any change in this class.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' CustomerContact has the same five validator properties as TaskDescription. Copy this
      ' block, not the CustomerCode block, when adding another free-text field.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property CustomerContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' The max-length validator here uses the field ID CustomerContact as its prefix, so a typo
      ' in either part of the string only shows up when the property returns Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' SalesRepresentative is entered as free text in a FieldValueTextBox, not chosen from a
      ' drop-down like CustomerCode, so it carries a max-length validator.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property SalesRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Explanations is the last field in the region and follows the same five-validator
      ' text-field pattern as the others.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Every entered field here, Explanations included, has a required validator property. Making
      ' a field optional means removing the validator from markup and this property together, or
      ' callers get Nothing back.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The last property in the region. A field added after it should follow the same label,
      ' value control and validator pattern used above.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

#End Region

  ''' <summary>
  ''' Overloads adds a typed version beside the base record access, and readWrite is passed straight
  ''' to GetRecordData. This returns Nothing when there is no record. A record of any other type
  ''' makes the cast throw.
  ''' </summary>
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord
    ' The base lookup runs once and its result is stored, so the Nothing test and the cast both
    ' act on the same object.
    Dim result As BaseClasses.IRecord = GetRecordData(readWrite)

    ' With no record, Nothing is returned before the cast is reached.
    If result Is Nothing Then
      Return Nothing
    Else
      ' A cast failure here means the control holds data of a record type other than
      ' CustomerTaskRecord.
      Return CType(result, GalveTor.Business.CustomerTaskRecord)
    End If
  End Function

#Region "Helper Properties"

  ''' <summary>
  ''' Shadows hides MyBase.Page only for code holding this type; through a base reference, Page
  ''' returns the plain page. The cast throws if the hosting page does not derive from BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Before the control joins a page, MyBase.Page is Nothing. CType then returns Nothing rather
      ' than throwing, so this property is not usable from the constructor.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region
End Class

End Namespace
