' Gives typed access to the child controls of a record-editing control bound to a
' CustomerTaskRecord, and hands back that record. Each property searches the control tree below Me
' for a fixed ID on every read and casts what it finds. Nothing is cached, so the ID strings must
' match the markup exactly and each read repeats the search. GetRecord narrows the result of the
' base class's GetRecordData, and Page narrows the hosting page to BasePage. The constructor runs
' the hook-up method once per instance.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data

Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace UI.Controls.EditCustomerTaskPage

	''' <summary>
	''' PersistChildren(True) makes the designer keep nested markup as child controls, which the ID
	''' lookups below depend on. Inheriting BaseApplicationRecordControl supplies GetRecordData,
	''' which GetRecord relies on.
	''' </summary>
	<PersistChildren(True)> _
	<ToolboxData("<{0}:CustomerTaskRecordControl runat=server></{0}:CustomerTaskRecordControl>")> _
	<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class CustomerTaskRecordControl
		Inherits GalveTor.UI.BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

		''' <summary>
		''' Runs when the instance is created, before ASP.NET places it in a page and adds its
		''' declared children. At that point Page is Nothing and the ID lookups below would find
		''' nothing.
		''' </summary>
		Public Sub New()
			' This is the only place in this class that calls the hook-up method, so its body runs
			' once per construction.
			Me.AddSpecialEventHookUps()
		End Sub

		''' <summary>
		''' The method is empty, so construction currently attaches no handlers. It is public, so
		''' calling it again after construction would attach any handlers it gains a second time.
		''' </summary>
		Public Sub AddSpecialEventHookUps()

		End Sub

#End Region

#Region "Section 2: Do not modify this section."

		'******************************************************************************
		' These properties provide strongly typed access to the 
		' data editing controls in this record control.
		'******************************************************************************

		Public ReadOnly Property CustomerTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
			Get
				' Every property of this shape walks the subtree under Me on each read, so store
				' the result in a local when it is used several times in one request. The cast
				' throws InvalidCastException if a control with this ID has another type. A
				' Nothing result passes through CType as Nothing.
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
			End Get
		End Property

		Public ReadOnly Property CustomerTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
			Get
				' The ID string is the only link to the markup, so renaming the control there
				' silently breaks this property.
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				' Each caption literal is looked up separately from the value control it labels,
				' so removing one from the markup does not affect the other's property.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
			Get
				' TaskID is the only field here typed as a FieldValueLiteral rather than a text
				' box or drop-down, so this property offers no text-box members for it.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
			End Get
		End Property

		Public ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				' TaskDate is followed by five validator lookups and a hyperlink lookup that share
				' its name prefix. Each is a separate search, and reading a validator property
				' does not run that validator.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				' The full BaseClasses qualifier is required because System.Web.UI.WebControls is
				' also imported and has a type of the same name. Without the qualifier the name
				' would be ambiguous and the file would not compile.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
			Get
				' FvDsHyperLink has no namespace qualifier, so it must resolve uniquely through
				' the imports at the top of the file.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
			Get
				' CustomerCode is the only drop-down in this control. If the markup replaces it
				' with another control type, the failure appears as a cast exception when this
				' property is read, not at compile time.
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFvLlsHyperLink() As FvLlsHyperLink
			Get
				' Like FvDsHyperLink, FvLlsHyperLink is written unqualified and resolves through
				' the imports. Only CustomerCode and TaskDate have hyperlink lookups in this
				' class.
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeFvLlsHyperLink"), FvLlsHyperLink)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				' TaskDescription, CustomerContact, SalesRepresentative and Explanations all
				' follow the same pattern: a caption literal, a text box, and five validator
				' lookups. Adding a field means copying all seven lookups and keeping the ID
				' prefix consistent.
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				' CustomerContact is typed as a FieldValueTextBox, so the markup control with this
				' ID must be that type or a subclass of it.
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property CustomerContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "SalesRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
			Get
				' Explanations follows the same text-box pattern, so the same cast rule applies to
				' its markup control.
				Return CType(MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
			End Get
		End Property

		Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
			Get
				' This is the last control lookup. The members after it deal with the bound record
				' and the hosting page, not with child controls.
				Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
			End Get
		End Property

		'******************************************************************************
		' This method returns the single instance of the record
		' that this control is "bound" to. You should use this record object within
		' your Page's Event Handlers to access the data that was loaded into this record.
		'
		' The parameter to this function determines whether the record is 
		' opened for editing.  Pass True if you intend to make changes
		' to the record.  Pass False if the record will be used for read-only purposes.
		'******************************************************************************
		Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord
			' readWrite is passed unchanged to the base class. Pass True when the caller will
			' change and save the record, False for reading only.
			Dim c As BaseClasses.IRecord = Me.GetRecordData(readWrite)
			' When no record is bound, the method returns Nothing instead of throwing, so callers
			' must test for Nothing before reading fields.
			If c Is Nothing Then
				Return Nothing
			End If
			' Option Strict On forbids the implicit narrowing from IRecord, hence the explicit
			' CType. If the base returns a different IRecord type, this throws
			' InvalidCastException.
			Return CType(c, GalveTor.Business.CustomerTaskRecord)
		End Function

		''' <summary>
		''' This property hides the inherited Page with a BasePage-typed one. Code that holds this
		''' control through a base-class reference still gets the inherited property.
		''' </summary>
		Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Before the control is added to a page, MyBase.Page is Nothing and so is this
				' result. If the hosting page does not derive from BasePage, the cast throws.
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property

#End Region

	End Class

End Namespace
