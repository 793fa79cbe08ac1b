' Typed access to the input controls of an issue entry form, in a record control that inherits
' from BaseApplicationRecordControl. Each property looks up one child control by its string ID
' with a recursive search starting at this control, then casts the result to the expected type, so
' the markup must hold a control with that exact ID and a compatible type. The fields come in
' groups: a label, an editor, several validators and, on some fields, a hyperlink. GetRecord and
' Page narrow base-class results to IssueRecord and BasePage, so callers need no casts of their
' own. Nothing is cached; every access goes back to the control tree.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports SeldeTia.Business

#End Region

  
Namespace UI.Controls.AddIssuePage

#Region "Section 1: Class Declaration and Properties"

''' <summary>
''' PersistChildren(True) tells the designer to keep child controls as nested markup inside the tag.
''' ToolboxData is the markup the toolbox inserts, with {0} replaced by the registered tag prefix.
''' The Designer attribute selects the read-write control designer for design-time editing.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:IssueRecordControl runat=server></{0}:IssueRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class IssueRecordControl
        Inherits BaseApplicationRecordControl
#End Region

#Region "Section 3: Page Life Cycle functions"

		''' <summary>
		''' The constructor runs before ASP.NET adds the control to a page, so Page and the child
		''' controls are not yet available here.
		''' </summary>
		Public Sub New()
			' Calling the hook from the constructor attaches any handlers it adds before
			' life-cycle events can fire. Because the method is public, it can also be called
			' again later, and each call would attach those handlers once more.
			Me.AddSpecialEventHookUps()
		End Sub		   
		
        ''' <summary>
        ''' Place for wiring extra event handlers. It runs from the constructor, so anything put
        ''' here must not use child controls or Page, which do not exist yet at that point.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()


        End Sub
#End Region

#Region "DataBinding"

    #End Region

#Region "User controls will generally not have code for the following sections:"
	#Region "Section 4.3: Control Wizard Generated Code"
	
		'No Control Wizard code.
	
	#End Region
	
	#Region "Section 4.4: Localization Code"
	#End Region
	
	#Region "Section 5: Methods for receiving events"
	#End Region
#End Region
	#Region "Startup Script Code"
	#End Region

		''' <summary>
		''' Every property below follows the same pattern: one recursive search by ID on each read,
		''' with no cached result. Code that reads a property many times in one request, for example
		''' inside a loop, should keep the result in a local variable.
		''' </summary>
		Public ReadOnly Property IssueDialogIcon() As Image
			Get
				' If the found control is of another type, CType throws InvalidCastException. A
				' Nothing result passes through CType as Nothing, so callers should check before
				' use if the markup may omit the control.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDialogIcon"), Image)
			End Get
		End Property

		''' <summary>
		''' A Literal renders its text with no surrounding element, so this title adds no markup of
		''' its own around its text.
		''' </summary>
		Public ReadOnly Property IssueDialogTitle() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDialogTitle"), Literal)
			End Get
		End Property

		''' <summary>
		''' The CustomerCode group: label, drop-down editor, four validators and a hyperlink.
		''' Renaming any of these IDs in the markup without changing the string here breaks only
		''' that property, and only at runtime.
		''' </summary>
		Public ReadOnly Property CustomerCodeLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), Literal)
			End Get
		End Property

		Public ReadOnly Property CustomerCode() As FieldValueDropDown
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), FieldValueDropDown)
			End Get
		End Property

		''' <summary>
		''' Each editable field in this control has its own required-field validator, looked up the
		''' same way. Disabling or removing one in markup leaves the other validators of that field
		''' in place.
		''' </summary>
		Public ReadOnly Property CustomerCodeRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		''' <summary>
		''' Each field has both a RecordControlCustomValidator and a plain CustomValidator under
		''' separate IDs, so code that sets error state must pick the right one.
		''' </summary>
		Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFvLlsHyperLink() As FvLlsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFvLlsHyperLink"), FvLlsHyperLink)
			End Get
		End Property

		Public ReadOnly Property IssueTitleLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' The text-box fields (IssueTitle, IssueDate, Problem, CustomerContact, SerialNo) each
		''' have a TextBoxMaxLengthValidator. The drop-down fields have none, because their values
		''' come from a fixed list.
		''' </summary>
		Public ReadOnly Property IssueTitle() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitle"), FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property IssueTitleRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		''' <summary>
		''' The limit this validator enforces is set on the control in markup or in base code, not
		''' in this class.
		''' </summary>
		Public ReadOnly Property IssueTitleTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property IssueTitleFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property IssueTitleRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property IssueTitleCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueTitleCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property IssueDateLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' IssueDate is a plain FieldValueTextBox, not a date control. Any date format check
		''' therefore falls to its validators.
		''' </summary>
		Public ReadOnly Property IssueDate() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDate"), FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property IssueDateRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property IssueDateTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property IssueDateFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property IssueDateRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property IssueDateCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateCustomValidator"), CustomValidator)
			End Get
		End Property

		''' <summary>
		''' IssueDate is the only field with an FvDsHyperLink. CustomerCode, ProductCode and
		''' ProjectDocNo use FvLlsHyperLink instead.
		''' </summary>
		Public ReadOnly Property IssueDateFvDsHyperLink() As FvDsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueDateFvDsHyperLink"), FvDsHyperLink)
			End Get
		End Property

		Public ReadOnly Property ProblemLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' Problem has the same five controls as IssueTitle: editor, required, max-length,
		''' field-value and two custom validators.
		''' </summary>
		Public ReadOnly Property Problem() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Problem"), FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property ProblemRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ProblemTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property ProblemFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property ProblemRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProblemCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProblemCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' CustomerContact is free text in a FieldValueTextBox, with the same validator set as the
		''' other text fields.
		''' </summary>
		Public ReadOnly Property CustomerContact() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property CustomerContactRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProductCodeLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' ProductCode is a drop-down with an FvLlsHyperLink, the same layout as CustomerCode.
		''' </summary>
		Public ReadOnly Property ProductCode() As FieldValueDropDown
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), FieldValueDropDown)
			End Get
		End Property

		Public ReadOnly Property ProductCodeRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ProductCodeFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property ProductCodeRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProductCodeCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProductCodeFvLlsHyperLink() As FvLlsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFvLlsHyperLink"), FvLlsHyperLink)
			End Get
		End Property

		Public ReadOnly Property SerialNoLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' SerialNo is a text field with a max-length validator and no hyperlink.
		''' </summary>
		Public ReadOnly Property SerialNo() As FieldValueTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property SerialNoRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property SerialNoFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property SerialNoRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property SerialNoCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' ProjectDocNo is a drop-down with an FvLlsHyperLink, the same as CustomerCode and
		''' ProductCode.
		''' </summary>
		Public ReadOnly Property ProjectDocNo() As FieldValueDropDown
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNo"), FieldValueDropDown)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoCustomValidator"), CustomValidator)
			End Get
		End Property

		Public ReadOnly Property ProjectDocNoFvLlsHyperLink() As FvLlsHyperLink
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProjectDocNoFvLlsHyperLink"), FvLlsHyperLink)
			End Get
		End Property

		Public ReadOnly Property SeverityLabel() As Literal
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityLabel"), Literal)
			End Get
		End Property

		''' <summary>
		''' Severity is the only drop-down field with no hyperlink in its group.
		''' </summary>
		Public ReadOnly Property Severity() As FieldValueDropDown
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Severity"), FieldValueDropDown)
			End Get
		End Property

		Public ReadOnly Property SeverityRequiredFieldValidator() As RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityRequiredFieldValidator"), RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property SeverityFieldValueValidator() As FieldValueValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityFieldValueValidator"), FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property SeverityRecordControlCustomValidator() As RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityRecordControlCustomValidator"), RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property SeverityCustomValidator() As CustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SeverityCustomValidator"), CustomValidator)
			End Get
		End Property

	''' <summary>
	''' Shadows hides the base member of the same name only for callers typed as IssueRecordControl.
	''' A caller holding a base-class reference still gets the base member. The readWrite flag is
	''' passed through unchanged to GetRecordData.
	''' </summary>
	Public Shadows Function GetRecord(ByVal readWrite As Boolean) As SeldeTia.Business.IssueRecord
		' The cast is correct only while the base returns an IssueRecord. A record of any other
		' type throws InvalidCastException here, and a Nothing result comes back as Nothing.
		Return CType(MyBase.GetRecordData(readWrite), SeldeTia.Business.IssueRecord)
	End Function

    ''' <summary>
    ''' Shadowing Page gives callers typed access to BasePage members. As with GetRecord, code that
    ''' holds this control through a base-class reference gets the base Page property instead.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Before the control is added to a page, MyBase.Page is Nothing and this returns
            ' Nothing. If the hosting page does not derive from BasePage, the cast throws
            ' InvalidCastException.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
End Class

    
End Namespace
