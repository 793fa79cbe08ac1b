' Exposes the child controls of an editable record form as typed read-only properties, plus typed
' views of its record and its hosting page. Each control getter searches this control's subtree
' for a fixed ID string on every read and casts what it finds with CType, so no reference is
' cached and the markup IDs must match these strings exactly. Editable fields come in groups of a
' caption literal, a text box or drop-down, and a set of validators. Display-only values are
' FieldValueLiteral controls with no validators. GetRecord narrows the base class's record data to
' the business record type, and Page narrows the hosting page to BasePage.
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.AddCorrectiveActionToSupplierPage

''' <summary>
''' Editable class that encapsulates the user interface of the CorrectiveActionRecordControl.
''' This class should be used to render and handle interaction with this user interface.  
''' This class renders this user interface, accessing values for rendering by invoking
''' read properties.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CorrectiveActionRecordControl runat=server></{0}:CorrectiveActionRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CorrectiveActionRecordControl
	Inherits BaseApplicationRecordControl

	''' <summary>
	''' The constructor runs AddSpecialEventHookUps before the control has been added to any page,
	''' so code placed in that method cannot yet use Page or Parent, which are still Nothing at that
	''' point.
	''' </summary>
	Public Sub New()
		' The hook-up method's body is empty, so this call wires no handlers. Any handler added
		' there is attached once per instance, at construction, before any page lifecycle event.
		Me.AddSpecialEventHookUps()
	End Sub

	''' <summary>
	''' Adds special event handlers for the record control.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub


	''' <summary>
	''' This property provides direct access to the control containing the user 
	''' interface elements of the CorrectiveActionRecordControl.
	''' </summary>
	Public ReadOnly Property CorrectiveActionDialogIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' The search starts at this control and descends through nested children, not only
			' direct ones. Because it repeats on every property read, a method that uses the same
			' child several times should hold it in a local variable.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	''' <summary>
	''' Title and icon are plain Literal and Image types, not FieldValue controls, so their type
	''' does not tie them to a record column. No validators exist for them.
	''' </summary>
	Public ReadOnly Property CorrectiveActionDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			' CType on a reference type passes Nothing through unchanged, so if the search yields
			' Nothing the property returns Nothing. A found control of an incompatible class
			' raises InvalidCastException instead.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			' A caption literal and its value control are paired only by their ID strings,
			' TypeLabel and Type here. Nothing in the code links the two objects.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property Type() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			' Type is a FieldValueLiteral, a display-only value, which is why no validator
			' properties follow it as they do for the editable fields.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property ActionTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			' The caption for the ActionType drop-down, found by ID like every other child.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property ActionType() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
		Get
			' ActionType is a drop-down rather than a text box, so its validator group below has
			' four members and no TextBoxMaxLengthValidator. CategoryID follows the same pattern.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionType"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
		End Get
	End Property


	''' <summary>
	''' Each validator is fetched by its own ID string, so renaming a validator in markup requires
	''' the same change to the string here, or the property stops finding it.
	''' </summary>
	Public ReadOnly Property ActionTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	''' <summary>
	''' FieldValueValidator, RecordControlCustomValidator and CustomValidator appear for every
	''' editable field, drop-downs included. Only the max-length validator depends on the input
	''' being a text box.
	''' </summary>
	Public ReadOnly Property ActionTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	''' <summary>
	''' The record-control custom validator and the plain custom validator of a field are separate
	''' controls with separate IDs and property types. Code that needs both must read both
	''' properties.
	''' </summary>
	Public ReadOnly Property ActionTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	''' <summary>
	''' This is the last of ActionType's four validators. The next group begins the text-box fields.
	''' </summary>
	Public ReadOnly Property ActionTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property


	''' <summary>
	''' Each field's IDs share the field name as a prefix, as in CARNo, CARNoLabel and
	''' CARNoRequiredFieldValidator. Renaming a text-box field in markup therefore means updating
	''' seven strings in this class: the caption, the box and five validators.
	''' </summary>
	Public ReadOnly Property CARNoLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' CARNo is a FieldValueTextBox. The text-box fields here are CARNo, Originator, AssignedTo,
	''' SubjectOfCAR, Priority, ResponseRequiredDate, PartNo, ConcernDetails and InspectionReportNo,
	''' and each of the nine has the same five validators.
	''' </summary>
	Public ReadOnly Property CARNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' The required-field check for CARNo is a separate control from the max-length and custom
	''' checks, so it can be retrieved and handled on its own.
	''' </summary>
	Public ReadOnly Property CARNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	''' <summary>
	''' No length value appears in this class. Code that needs to read or change the limit for CARNo
	''' has to go through this validator property.
	''' </summary>
	Public ReadOnly Property CARNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	''' <summary>
	''' The field-value validator is the third member of the standard text-box set, after the
	''' required-field and max-length validators.
	''' </summary>
	Public ReadOnly Property CARNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	''' <summary>
	''' Unlike the plain CustomValidator below, this one's type is RecordControlCustomValidator, so
	''' the CType cast requires the found control to be of that class.
	''' </summary>
	Public ReadOnly Property CARNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	''' <summary>
	''' This closes the five-validator group for CARNo.
	''' </summary>
	Public ReadOnly Property CARNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property


	''' <summary>
	''' The caption for the CategoryID drop-down.
	''' </summary>
	Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' CategoryID is a drop-down, like ActionType, so its group has no max-length validator.
	''' </summary>
	Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
		End Get
	End Property


	''' <summary>
	''' CategoryID's group mirrors ActionType's: required-field, field-value, record-control custom
	''' and custom validators.
	''' </summary>
	Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	''' <summary>
	''' This closes CategoryID's four-validator group.
	''' </summary>
	Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property


	''' <summary>
	''' The type is the unqualified name FvLlsHyperLink, resolved through the file's Imports or
	''' namespace. The cast succeeds only if the control found under this ID is of that class. The
	''' link is fetched the same way as the other children and sits beside the CategoryID drop-down.
	''' </summary>
	Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
		End Get
	End Property

	''' <summary>
	''' Originator starts the run of free-text fields, each with a caption, a text box and five
	''' validators.
	''' </summary>
	Public ReadOnly Property OriginatorLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' Originator's value is entered as free text, with no list of choices.
	''' </summary>
	Public ReadOnly Property Originator() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Originator"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' This is the first of Originator's five validators. The ID prefix "Originator" must match the
	''' markup exactly, because the lookup compares whole ID strings.
	''' </summary>
	Public ReadOnly Property OriginatorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property OriginatorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property OriginatorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property OriginatorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property OriginatorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' AssignedTo follows the same caption, box and validator layout as Originator.
	''' </summary>
	Public ReadOnly Property AssignedToLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' AssignedTo is a text box, so it takes free text rather than a selection from a list.
	''' </summary>
	Public ReadOnly Property AssignedTo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedTo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' AssignedTo's required-field validator. Its four siblings below differ only in ID suffix and
	''' property type.
	''' </summary>
	Public ReadOnly Property AssignedToRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property AssignedToTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property AssignedToFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property AssignedToRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property AssignedToCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' SubjectOfCAR uses the field name exactly as it stands as the prefix for all seven of its ID
	''' strings.
	''' </summary>
	Public ReadOnly Property SubjectOfCARLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' SubjectOfCAR is another free-text field and keeps the full five-validator set.
	''' </summary>
	Public ReadOnly Property SubjectOfCAR() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCAR"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	Public ReadOnly Property SubjectOfCARRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property SubjectOfCARTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property SubjectOfCARFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property SubjectOfCARRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property SubjectOfCARCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' The caption for Priority.
	''' </summary>
	Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' Unlike ActionType and CategoryID, Priority offers no fixed list of choices. Its entry is
	''' free text, checked by the five validators that follow.
	''' </summary>
	Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' Priority's validators are found by ID on each read, like every other child control here.
	''' </summary>
	Public ReadOnly Property PriorityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property PriorityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property PriorityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property PriorityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property PriorityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' The caption for ActivatingDate.
	''' </summary>
	Public ReadOnly Property ActivatingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' ActivatingDate is a FieldValueLiteral, so it is only displayed and has no validators in this
	''' class.
	''' </summary>
	Public ReadOnly Property ActivatingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	''' <summary>
	''' The caption for ResponseRequiredDate.
	''' </summary>
	Public ReadOnly Property ResponseRequiredDateLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' ResponseRequiredDate is the only date in this class entered through a text box. The date
	''' arrives as text and is checked by the validator group below, including a max-length check.
	''' </summary>
	Public ReadOnly Property ResponseRequiredDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' Because ActivatingDate is a display literal, ResponseRequiredDate is the only date whose
	''' entry goes through these validators.
	''' </summary>
	Public ReadOnly Property ResponseRequiredDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property ResponseRequiredDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property ResponseRequiredDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property ResponseRequiredDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property ResponseRequiredDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property


	''' <summary>
	''' The type is the unqualified name FvDsHyperLink, resolved like FvLlsHyperLink above. A
	''' control under this ID of any other class makes the cast throw.
	''' </summary>
	Public ReadOnly Property ResponseRequiredDateFvDsHyperLink() As FvDsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateFvDsHyperLink"), FvDsHyperLink)
		End Get
	End Property

	''' <summary>
	''' PartNo returns to the standard text-box layout.
	''' </summary>
	Public ReadOnly Property PartNoLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' PartNo is a free-text field with the five-validator set.
	''' </summary>
	Public ReadOnly Property PartNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' PartNo's required-field validator, fetched by its full ID string.
	''' </summary>
	Public ReadOnly Property PartNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property PartNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property PartNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property PartNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property PartNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' The caption for ConcernDetails.
	''' </summary>
	Public ReadOnly Property ConcernDetailsLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' ConcernDetails is a FieldValueTextBox like the other free-text fields. Whether it renders as
	''' multi-line is not set in this class.
	''' </summary>
	Public ReadOnly Property ConcernDetails() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetails"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' ConcernDetails' validators follow the standard five-member order.
	''' </summary>
	Public ReadOnly Property ConcernDetailsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property ConcernDetailsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property ConcernDetailsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property ConcernDetailsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property ConcernDetailsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' The caption for InspectionReportNo.
	''' </summary>
	Public ReadOnly Property InspectionReportNoLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' InspectionReportNo is the last editable field and the last text box in this class.
	''' </summary>
	Public ReadOnly Property InspectionReportNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
		End Get
	End Property


	''' <summary>
	''' InspectionReportNo's validator group matches the other text-box fields member for member.
	''' </summary>
	Public ReadOnly Property InspectionReportNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property

	Public ReadOnly Property InspectionReportNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
		End Get
	End Property

	Public ReadOnly Property InspectionReportNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
		End Get
	End Property

	Public ReadOnly Property InspectionReportNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
		End Get
	End Property

	Public ReadOnly Property InspectionReportNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property

	''' <summary>
	''' The caption for Status.
	''' </summary>
	Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' Status is a display-only FieldValueLiteral with no validators, like Type and ActivatingDate.
	''' </summary>
	Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property


	''' <summary>
	''' readWrite is passed unchanged to the base GetRecordData. The result is Nothing when the base
	''' returns Nothing, and otherwise the same object narrowed to CorrectiveActionRecord.
	''' </summary>
	Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord
		' The result is held as IRecord first, so the Nothing case can be tested before narrowing.
		Dim c As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
		' CType would also pass Nothing through, so both branches give Nothing for a missing
		' record. This check makes that path explicit.
		If c Is Nothing Then
			Return Nothing
		End If
		' If the base returns some other IRecord implementation, this cast throws
		' InvalidCastException rather than returning Nothing.
		Return CType(c, GalveTor.Business.CorrectiveActionRecord)
	End Function

	''' <summary>
	''' Shadows, not Overrides: callers holding this control through a CorrectiveActionRecordControl
	''' reference get the BasePage-typed property, while callers using a base-class reference still
	''' get the inherited Page.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' If MyBase.Page is Nothing, as during construction, CType returns Nothing. If the
			' hosting page is not a BasePage, the cast throws InvalidCastException.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

End Class
End Namespace
