' Code-behind for a form page that enters a new issue record. It declares only control fields:
' page behavior comes from BaseApplicationPage, and record handling comes from the
' IssueRecordControl imported from SeldeTia.UI.Controls.AddIssuePage. ASP.NET fills each Protected
' field from the markup control with the same ID, so a field's name and type must match the
' markup. Every input carries its own set of validators. Implementing IRequiresSessionState gives
' the page read and write access to session state.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.SessionState
Imports SeldeTia.Business
Imports SeldeTia.Data
Imports SeldeTia.UI.Controls.AddIssuePage
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System.Web.Mail

Namespace UI


''' <summary>
''' Holds no code of its own; every region below is empty, so all lifecycle handling is inherited.
''' </summary>
Public Class AddIssuePage
	Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

	#Region "Controls"

	Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
	Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
	Protected IssueDialogIcon As BaseClasses.Web.UI.WebControls.Image
	Protected IssueDialogTitle As BaseClasses.Web.UI.WebControls.Literal
	Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Drop-down bound to a field value; unlike the text inputs it has no
	''' TextBoxMaxLengthValidator, which applies to text boxes.
	''' </summary>
	Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown
	''' <summary>
	''' Four more validators guard CustomerCode: the required check, a field-value check, a
	''' record-level check and a custom one. The same set repeats for every input on this page, and
	''' text boxes add a max-length check.
	''' </summary>
	Protected CustomerCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected CustomerCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected CustomerCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected CustomerCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	''' <summary>
	''' Link beside the CustomerCode drop-down; ProductCode and ProjectDocNo each have one of the
	''' same type, while Severity has none.
	''' </summary>
	Protected CustomerCodeFvLlsHyperLink As FvLlsHyperLink
	Protected IssueTitleLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Free-text title input, limited in typed length by IssueTitleTextBoxMaxLengthValidator below.
	''' </summary>
	Protected IssueTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected IssueTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected IssueTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected IssueTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected IssueTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected IssueTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected IssueDateLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' The date is entered as text, so it gets a text box's max-length check;
	''' IssueDateFvDsHyperLink is a different link type from the drop-downs' FvLlsHyperLink.
	''' </summary>
	Protected IssueDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected IssueDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected IssueDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected IssueDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected IssueDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected IssueDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected IssueDateFvDsHyperLink As FvDsHyperLink
	Protected ProblemLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Of all inputs on this page, Problem is the only one that ShowIssuePage also declares as an
	''' editable text box with the same validators.
	''' </summary>
	Protected Problem As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected ProblemRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected ProblemTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected ProblemFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected ProblemRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected ProblemCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected CustomerContact As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected CustomerContactRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected CustomerContactTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected CustomerContactFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected CustomerContactRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected CustomerContactCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' ProductCode follows the CustomerCode pattern: drop-down, four validators and an
	''' FvLlsHyperLink.
	''' </summary>
	Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown
	Protected ProductCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected ProductCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected ProductCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected ProductCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected ProductCodeFvLlsHyperLink As FvLlsHyperLink
	Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected SerialNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected SerialNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected SerialNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected SerialNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected SerialNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected ProjectDocNoLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' ProjectDocNo is chosen from a drop-down here, but ShowIssuePage declares it as a read-only
	''' FieldValueLiteral.
	''' </summary>
	Protected ProjectDocNo As BaseClasses.Web.UI.WebControls.FieldValueDropDown
	Protected ProjectDocNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected ProjectDocNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected ProjectDocNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected ProjectDocNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected ProjectDocNoFvLlsHyperLink As FvLlsHyperLink
	Protected SeverityLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Severity is validated like the other drop-downs but has no adjacent hyperlink.
	''' </summary>
	Protected Severity As BaseClasses.Web.UI.WebControls.FieldValueDropDown
	Protected SeverityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected SeverityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected SeverityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected SeverityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	''' <summary>
	''' Resolved from SeldeTia.UI.Controls.AddIssuePage. ShowIssuePage binds a different class with
	''' the same name.
	''' </summary>
	Protected IssueRecordControl As SeldeTia.UI.Controls.AddIssuePage.IssueRecordControl
	''' <summary>
	''' SaveButton and CancelButton are ThemeButton controls; this class declares no click handlers
	''' for them.
	''' </summary>
	Protected SaveButton As ThemeButton
	Protected CancelButton As ThemeButton
	Protected PageFooter As Footer
	''' <summary>
	''' Summary control for the validator messages on this page.
	''' </summary>
	Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
	Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

	#End Region

	#Region "Class Constants"


	#End Region

	#Region "Page Event Handlers"

	#End Region

	#Region "Clean up"

	#End Region

	#Region "Event Handlers"

	#End Region

	#Region "Data Storage and Retrieval"

	#End Region

	#Region "Control Initialization"

	#End Region

	#Region "DataBinding Events"

	#End Region

	#Region "Populate Master"


	#End Region

	#Region "Properties and Functions"


	#End Region

	#Region "Tab Sequence Reset"

	#End Region

End Class

End Namespace
