Imports Microsoft.VisualBasic
Imports System
Imports BaseClasses
Imports BaseClasses.Web
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports System.Web.UI
Imports GalveTor.Business


Namespace UI.Controls.EditCorrectiveActionPage


''' <summary>
''' Edit control for a single corrective action record. Every field is exposed as a read-only
''' property that looks up a child control by its ID string. The ID strings must match the IDs in
''' the page markup exactly. The PersistChildren attribute keeps child controls as nested markup in
''' the designer. In ToolboxData, {0} is replaced with the tag prefix when the control is dropped
''' from the toolbox.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CorrectiveActionRecordControl runat=server></{0}:CorrectiveActionRecordControl>")> _
Public Class CorrectiveActionRecordControl
  Inherits BaseApplicationRecordControl

#Region "Constructors"

  ''' <summary>
  ''' The constructor runs before the control is added to a page tree, so Page is still Nothing here
  ''' and child controls from markup cannot be found yet.
  ''' </summary>
  Public Sub New()
    ' The base constructor runs first, because Visual Basic accepts an explicit MyBase.New call
    ' only as the first statement of a constructor. Anything the base class sets up therefore
    ' already exists when the hookups below run.
    MyBase.New()
    ' Whatever this method hooks up runs once per instance, during construction. Anything that
    ' needs the page or child controls has to be wired later in the life cycle.
    AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' This is called only from the constructor in this class. It is Public, so a second call from
  ''' outside would attach any handlers added here a second time.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()

  End Sub

#End Region

  'This property  provides direct access to value of type Image named CorrectiveActionDialogIcon.
  Public ReadOnly Property CorrectiveActionDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' This search runs on every property read and nothing is cached in this class. Code that
      ' touches the same control many times should keep it in a local. The result is converted to
      ' the declared type by an implicit narrowing conversion. If a control with this ID exists
      ' but has a different type, the read fails at run time instead of at compile time.
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogIcon")
    End Get
  End Property

  'This property  provides direct access to value of type Literal named CorrectiveActionDialogTitle.
  Public ReadOnly Property CorrectiveActionDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The lookup is rooted at Me, this record control. If two descendants carried the same ID,
      ' the one returned would depend on the search order inside FindControlRecursively. Keep the
      ' title ID unique under this control.
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogTitle")
    End Get
  End Property

  ''' <summary>
  ''' Each field below follows the same pattern. A Literal label, the input control, and its
  ''' validators share the field name as an ID prefix. Renaming a field means renaming every ID in
  ''' the group, both here and in the markup.
  ''' </summary>
  Public ReadOnly Property CARNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The label Literal holds the caption beside the field, not the value. Code that reads or
      ' writes the CAR number must go through the CARNo text box below, not through this Literal.
      Return MiscUtils.FindControlRecursively(Me, "CARNoLabel")
    End Get
  End Property

  ''' <summary>
  ''' CARNo, like the other text fields, is validated for required value, maximum length, field
  ''' value, and by two custom validators. Each validator is looked up separately by its own ID.
  ''' </summary>
  Public ReadOnly Property CARNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Declared as FieldValueTextBox. If the markup turns this into a drop-down or a literal,
      ' callers still compile and fail only when this getter runs and the conversion is attempted.
      Return MiscUtils.FindControlRecursively(Me, "CARNo")
    End Get
  End Property

  ''' <summary>
  ''' Each validator ID is the field ID plus a fixed suffix, written out in full: "CARNo" +
  ''' "RequiredFieldValidator" gives "CARNoRequiredFieldValidator". The string is a literal, so
  ''' renaming the CARNo property does not change it.
  ''' </summary>
  Public ReadOnly Property CARNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' The search string must match the markup ID exactly. A typo here compiles without complaint
      ' and shows up only when the getter is called.
      Return MiscUtils.FindControlRecursively(Me, "CARNoRequiredFieldValidator")
    End Get
  End Property

  ''' <summary>
  ''' Only text-box fields carry a max-length validator. If a field is switched to a drop-down, drop
  ''' this property as well, or its getter keeps searching for an ID the markup no longer has.
  ''' </summary>
  Public ReadOnly Property CARNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CARNoTextBoxMaxLengthValidator")
    End Get
  End Property

  ''' <summary>
  ''' Like the other control getters, this one builds nothing and keeps nothing. It returns whatever
  ''' instance the current control tree holds, so a reference saved from an earlier request points
  ''' at an old tree.
  ''' </summary>
  Public ReadOnly Property CARNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CARNoFieldValueValidator")
    End Get
  End Property

  ''' <summary>
  ''' Each validated field has two custom validators with different declared types. Their IDs differ
  ''' only by the "RecordControl" infix. If the markup swaps them, one of the typed conversions may
  ''' fail at run time.
  ''' </summary>
  Public ReadOnly Property CARNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CARNoRecordControlCustomValidator")
    End Get
  End Property

  ''' <summary>
  ''' This getter and the one above run separate searches of the subtree. Code that touches both
  ''' validators pays for two lookups.
  ''' </summary>
  Public ReadOnly Property CARNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CARNoCustomValidator")
    End Get
  End Property

  ''' <summary>
  ''' Same label pattern as CARNoLabel. A plain Literal whose ID is the field ID plus "Label", here
  ''' "CategoryID" + "Label".
  ''' </summary>
  Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDLabel")
    End Get
  End Property

  ''' <summary>
  ''' CategoryID is a drop-down, so its group has no TextBoxMaxLengthValidator. The other validators
  ''' are the same as for text fields.
  ''' </summary>
  Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      ' Declared FieldValueDropDown, not FieldValueTextBox. A change of control kind in the markup
      ' must be matched by this declared type and by any code that treats the result as a
      ' drop-down.
      Return MiscUtils.FindControlRecursively(Me, "CategoryID")
    End Get
  End Property

  ''' <summary>
  ''' Same suffix rule as the CARNo group: "CategoryID" + "RequiredFieldValidator". There is no
  ''' CategoryIDTextBoxMaxLengthValidator, so code that loops over the full text-field validator set
  ''' must skip this field.
  ''' </summary>
  Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator")
    End Get
  End Property

  ''' <summary>
  ''' Drop-down groups keep four validators: required, field value and the two custom ones. The
  ''' count drops from five only because the max-length check is left out.
  ''' </summary>
  Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator")
    End Get
  End Property

  ''' <summary>
  ''' Every validator type in this class is fully qualified to BaseClasses.Web.UI.WebControls. None
  ''' of the field groups uses a validator type from another namespace.
  ''' </summary>
  Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator")
    End Get
  End Property

  ''' <summary>
  ''' This link is found by ID like the fields. Only CategoryID has one; ActionType has none.
  ''' </summary>
  Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
    Get
      ' FvLlsHyperLink is written unqualified, so it resolves through the Imports at the top of
      ' the file or through the enclosing namespace. A second type with that name in either place
      ' would make this declaration ambiguous.
      Return MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink")
    End Get
  End Property

  ''' <summary>
  ''' Caption for the ActionType drop-down. Its ID follows the stem-plus-"Label" rule like every
  ''' other label here.
  ''' </summary>
  Public ReadOnly Property ActionTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActionTypeLabel")
    End Get
  End Property

  ''' <summary>
  ''' ActionType is also a drop-down without a max-length validator. Unlike CategoryID, it has no
  ''' companion link.
  ''' </summary>
  Public ReadOnly Property ActionType() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      ' Both drop-down groups have the same four validator properties. Code shared between
      ' CategoryID and ActionType can treat them alike, except for the link that exists only for
      ' CategoryID.
      Return MiscUtils.FindControlRecursively(Me, "ActionType")
    End Get
  End Property

  Public ReadOnly Property ActionTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActionTypeRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ActionTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActionTypeFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ActionTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActionTypeRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ActionTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' Closes the ActionType group. Its last two getters mirror CategoryID's exactly, with only
      ' the ID stem changed.
      Return MiscUtils.FindControlRecursively(Me, "ActionTypeCustomValidator")
    End Get
  End Property

  Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' A caption is kept for Type even though the field below has no validator group. Its ID
      ' still follows the rule: "Type" + "Label".
      Return MiscUtils.FindControlRecursively(Me, "TypeLabel")
    End Get
  End Property

  ''' <summary>
  ''' Type is a reserved word in Visual Basic, so the property name is escaped with brackets. The
  ''' control ID itself is the plain string "Type". This field is a FieldValueLiteral and has no
  ''' validators in this class, so it is shown but not edited or checked here.
  ''' </summary>
  Public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      ' The search string has no brackets, because brackets are only Visual Basic syntax and are
      ' never part of a control ID. Outside this class, callers can write control.Type after a dot
      ' without brackets.
      Return MiscUtils.FindControlRecursively(Me, "Type")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' Every ID in this group starts with the stem "SubjectOfCAR". Keep that stem identical
      ' across the label, the text box and all five validators.
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARLabel")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCAR() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field with the full validator set. From here on, most groups repeat the CARNo
      ' layout with a different stem.
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCAR")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property SubjectOfCARCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "SubjectOfCARCustomValidator")
    End Get
  End Property

  Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "PriorityLabel")
    End Get
  End Property

  Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Priority is declared as a text box, unlike CategoryID and ActionType. That is why it
      ' carries the full text-field validator set below, including the max-length check.
      Return MiscUtils.FindControlRecursively(Me, "Priority")
    End Get
  End Property

  Public ReadOnly Property PriorityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property PriorityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' "Priority" + "TextBoxMaxLengthValidator" gives this ID. The suffix is the same for every
      ' text field in this class.
      Return MiscUtils.FindControlRecursively(Me, "PriorityTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property PriorityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property PriorityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property PriorityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' Caption for the first of the four date groups. It follows the plain label rule with no
      ' date-specific suffix.
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateLabel")
    End Get
  End Property

  ''' <summary>
  ''' Dates are held in text boxes, so they carry a TextBoxMaxLengthValidator like the other text
  ''' fields. Each date field also has its own FvDsHyperLink: ActivatingDate, ResponseRequiredDate,
  ''' ResponseDate and ClosingDate.
  ''' </summary>
  Public ReadOnly Property ActivatingDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A date held in a text box is read and written as text. Nothing in this class parses or
      ' formats it; this getter only finds the control.
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDate")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' As with the other text fields, the field-value validator for a date is found by stem plus
      ' suffix: "ActivatingDate" + "FieldValueValidator".
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ActivatingDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateCustomValidator")
    End Get
  End Property

  ''' <summary>
  ''' The link's ID is the date field's ID with "FvDsHyperLink" appended. Keep that suffix if the
  ''' date field is renamed.
  ''' </summary>
  Public ReadOnly Property ActivatingDateFvDsHyperLink() As FvDsHyperLink
    Get
      Return MiscUtils.FindControlRecursively(Me, "ActivatingDateFvDsHyperLink")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateLabel")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Second of the four date groups. Its stem "ResponseRequiredDate" also begins the IDs of
      ' each of its validators and of the link below.
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDate")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseRequiredDateFvDsHyperLink() As FvDsHyperLink
    Get
      ' Built by the suffix rule: "ResponseRequiredDate" + "FvDsHyperLink". FvDsHyperLink is
      ' unqualified like FvLlsHyperLink and resolves through the same imports.
      Return MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFvDsHyperLink")
    End Get
  End Property

  Public ReadOnly Property PartNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "PartNoLabel")
    End Get
  End Property

  Public ReadOnly Property PartNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text-box field with five validators: required, max length, field value and the two
      ' custom ones, each found under its own ID.
      Return MiscUtils.FindControlRecursively(Me, "PartNo")
    End Get
  End Property

  Public ReadOnly Property PartNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PartNoRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property PartNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PartNoTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property PartNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PartNoFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property PartNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "PartNoRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property PartNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' The plain CustomValidator closes each text-field group. Its ID is the stem plus
      ' "CustomValidator", here "PartNo" + "CustomValidator".
      Return MiscUtils.FindControlRecursively(Me, "PartNoCustomValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorLabel")
    End Get
  End Property

  Public ReadOnly Property Originator() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A plain text field. Its stem "Originator" is also the start of the next group's stem, so a
      ' text search for "Originator" matches both groups.
      Return MiscUtils.FindControlRecursively(Me, "Originator")
    End Get
  End Property

  Public ReadOnly Property OriginatorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorCustomValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The stem "OriginatorsCompany" contains no apostrophe or separator, because ASP.NET control
      ' IDs cannot hold an apostrophe. Every ID in this group shares that exact stem.
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyLabel")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompany() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Distinct from Originator above. The two text boxes are looked up by different IDs, even
      ' though one stem is a prefix of the other.
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompany")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property OriginatorsCompanyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyCustomValidator")
    End Get
  End Property

  Public ReadOnly Property AssignedToLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToLabel")
    End Get
  End Property

  Public ReadOnly Property AssignedTo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field with the standard five-validator group. Nothing in this class links it to any
      ' other field.
      Return MiscUtils.FindControlRecursively(Me, "AssignedTo")
    End Get
  End Property

  Public ReadOnly Property AssignedToRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property AssignedToTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property AssignedToFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property AssignedToRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property AssignedToCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "AssignedToCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsLabel")
    End Get
  End Property

  Public ReadOnly Property ConcernDetails() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field whose max-length rule comes only from its TextBoxMaxLengthValidator. The
      ' declared type is the same FieldValueTextBox as the short fields.
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetails")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ConcernDetailsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ConcernDetailsCustomValidator")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoLabel")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Another text field. Its stem "InspectionReportNo" has to appear unchanged in all seven IDs
      ' of the group: label, box and five validators.
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNo")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property InspectionReportNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "InspectionReportNoCustomValidator")
    End Get
  End Property

  Public ReadOnly Property RecipientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameLabel")
    End Get
  End Property

  Public ReadOnly Property RecipientName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field with the standard group of validators, each looked up by stem plus suffix.
      Return MiscUtils.FindControlRecursively(Me, "RecipientName")
    End Get
  End Property

  Public ReadOnly Property RecipientNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property RecipientNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property RecipientNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property RecipientNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property RecipientNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RecipientNameCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateLabel")
    End Get
  End Property

  Public ReadOnly Property ResponseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Third date group. Like ActivatingDate, it has five validators plus its own FvDsHyperLink.
      Return MiscUtils.FindControlRecursively(Me, "ResponseDate")
    End Get
  End Property

  Public ReadOnly Property ResponseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponseDateFvDsHyperLink() As FvDsHyperLink
    Get
      ' Found by "ResponseDate" + "FvDsHyperLink". Its declared type matches the other date links,
      ' so all date links can be handled with one code path.
      Return MiscUtils.FindControlRecursively(Me, "ResponseDateFvDsHyperLink")
    End Get
  End Property

  Public ReadOnly Property RootCauseLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseLabel")
    End Get
  End Property

  Public ReadOnly Property RootCause() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field using the standard layout. No link control belongs to this group.
      Return MiscUtils.FindControlRecursively(Me, "RootCause")
    End Get
  End Property

  Public ReadOnly Property RootCauseRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property RootCauseTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property RootCauseFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property RootCauseRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property RootCauseCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "RootCauseCustomValidator")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      ' The label ID is the field ID plus "Label": "CorrectiveActionFieldValue" + "Label". The
      ' full field-value stem stays at the front.
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueLabel")
    End Get
  End Property

  ''' <summary>
  ''' The field ID already ends in "FieldValue", which is why its validator is named
  ''' CorrectiveActionFieldValueFieldValueValidator. The doubled word is part of the markup ID and
  ''' must stay as written.
  ''' </summary>
  Public ReadOnly Property CorrectiveActionFieldValue() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValue")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      ' Every validator ID in this group starts with the full stem, for example
      ' "CorrectiveActionFieldValue" + "RequiredFieldValidator".
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      ' The doubled word comes from the same stem-plus-suffix rule: "CorrectiveActionFieldValue" +
      ' "FieldValueValidator".
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property CorrectiveActionFieldValueCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ReviewLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewLabel")
    End Get
  End Property

  Public ReadOnly Property Review() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Another text field with the standard five-validator group. Its getters differ from their
      ' neighbours only in the ID stem.
      Return MiscUtils.FindControlRecursively(Me, "Review")
    End Get
  End Property

  Public ReadOnly Property ReviewRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ReviewTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ReviewFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ReviewRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ReviewCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ReviewCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerLabel")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManager() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' A text field with the same five validators. Its stem "ResponsibleManager" is repeated in
      ' each ID below.
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManager")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ResponsibleManagerCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ResponsibleManagerCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateLabel")
    End Get
  End Property

  Public ReadOnly Property ClosingDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Fourth and last date group. "ClosingDate" + "FvDsHyperLink" gives the link ID at the end
      ' of this group.
      Return MiscUtils.FindControlRecursively(Me, "ClosingDate")
    End Get
  End Property

  Public ReadOnly Property ClosingDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateCustomValidator")
    End Get
  End Property

  Public ReadOnly Property ClosingDateFvDsHyperLink() As FvDsHyperLink
    Get
      ' The last FvDsHyperLink in the class. Four date fields each have one, and no non-date field
      ' has one.
      Return MiscUtils.FindControlRecursively(Me, "ClosingDateFvDsHyperLink")
    End Get
  End Property

  Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return MiscUtils.FindControlRecursively(Me, "StatusLabel")
    End Get
  End Property

  Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' Status is declared as a free text box, not a drop-down. This class puts no list of choices
      ' on it; its value is checked only through the validators in this group.
      Return MiscUtils.FindControlRecursively(Me, "Status")
    End Get
  End Property

  Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator")
    End Get
  End Property

  Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      ' Status still gets a max-length validator because it is a text box, following the same rule
      ' as the other text fields.
      Return MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator")
    End Get
  End Property

  Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator")
    End Get
  End Property

  Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator")
    End Get
  End Property

  Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      ' Last of the lookup getters. The rest of the class deals with the bound record and the
      ' page, not with child controls.
      Return MiscUtils.FindControlRecursively(Me, "StatusCustomValidator")
    End Get
  End Property

#Region "GetRecord Method"

  ''' <summary>
  ''' Returns the bound record typed as CorrectiveActionRecord, or Nothing when GetRecordData yields
  ''' no record. Callers must check for Nothing before reading fields. The readWrite flag is passed
  ''' through unchanged to GetRecordData.
  ''' </summary>
  Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord

    ' Holding the result in a local lets the Nothing check and the cast share one call to
    ' GetRecordData instead of calling it twice.
    Dim d As BaseClasses.IRecord = GetRecordData(readWrite)
    ' Returning early keeps the cast below from running on a missing record.
    If d Is Nothing Then
      ' Nothing is returned to the caller as is, with no exception to mark the missing record. A
      ' caller that skips the check fails later, with a NullReferenceException on the first field
      ' access.
      Return Nothing
    Else
      ' CType throws InvalidCastException if the record is some other IRecord type. It does not
      ' return Nothing in that case.
      Return CType(d, GalveTor.Business.CorrectiveActionRecord)
    End If

  End Function

#End Region

#Region "Typed Page property"

  ''' <summary>
  ''' Shadows hides the base Page only when accessed through this class's type. Code that holds the
  ''' control as a base type still gets the untyped base property.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' While the control is not in a page tree, MyBase.Page is Nothing and so is the result. If
      ' the hosting page does not derive from BasePage, this conversion throws.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

End Namespace
