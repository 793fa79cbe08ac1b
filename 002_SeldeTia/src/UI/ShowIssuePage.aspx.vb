' Code-behind for a page that shows one issue record. Most fields are FieldValueLiteral controls
' for display, while Problem and Resolution are FieldValueTextBox inputs with full validator sets,
' so only those two are edited here. Below the record, IssueActionTableControl lists issue action
' rows with paging, a sort control on action date and a new-item button. The class declares only
' control fields: behavior is inherited from BaseApplicationPage, and ASP.NET fills each field
' from the markup control with the same ID.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.SessionState
Imports SeldeTia.Business
Imports SeldeTia.Data
Imports SeldeTia.UI.Controls.ShowIssuePage
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System.Web.Mail

Namespace UI


''' <summary>
''' Has no code of its own, since every region below is empty; IRequiresSessionState grants read and
''' write session access.
''' </summary>
Public Class ShowIssuePage
	Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

	#Region "Controls"

	Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
	Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
	Protected IssueDialogIcon As BaseClasses.Web.UI.WebControls.Image
	Protected IssueDialogTitle As BaseClasses.Web.UI.WebControls.Literal
	Protected IssueIDLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Issue identifier shown read-only; AddIssuePage declares no IssueID control.
	''' </summary>
	Protected IssueID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected IssueTitleLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected IssueTitle As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected IssueDateLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected IssueDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected ProblemLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Problem stays editable here, with the same five validators it has on AddIssuePage.
	''' </summary>
	Protected Problem As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected ProblemRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected ProblemTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected ProblemFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected ProblemRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected ProblemCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected CustomerContact As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected SupportRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' SupportRepresentative appears only on this page; AddIssuePage declares no such control.
	''' </summary>
	Protected SupportRepresentative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected ProjectDocNoLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected ProjectDocNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected ResolutionLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Resolution is the other editable input, guarded by required, max-length, field-value,
	''' record-level and custom validators.
	''' </summary>
	Protected Resolution As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	Protected ResolutionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Protected ResolutionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	Protected ResolutionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	Protected ResolutionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	Protected ResolutionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	Protected CloseDateLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' CloseDate, Satisfaction, Severity and Status are all display-only literals.
	''' </summary>
	Protected CloseDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected SatisfactionLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected Satisfaction As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected SeverityLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected Severity As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal
	Protected Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	''' <summary>
	''' Resolved from SeldeTia.UI.Controls.ShowIssuePage through the Imports. AddIssuePage binds a
	''' different class with the same name.
	''' </summary>
	Protected IssueRecordControl As SeldeTia.UI.Controls.ShowIssuePage.IssueRecordControl
	Protected IssueActionTableIcon As BaseClasses.Web.UI.WebControls.Image
	Protected IssueActionTableTitle As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Paging control for the action list, paired with IssueActionTotalItemsLabel.
	''' </summary>
	Protected IssueActionTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
	Protected IssueActionTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	Protected IssueActionNewButton As ThemeButton
	''' <summary>
	''' Sort control for the action date column; ActionDateLabel1Button is the link button that goes
	''' with it.
	''' </summary>
	Protected ActionDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected ActionDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	Protected ActionDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
	''' <summary>
	''' Repeater for the action rows within IssueActionTableControl.
	''' </summary>
	Protected IssueActionTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	''' <summary>
	''' Imported from SeldeTia.UI.Controls.ShowIssuePage, like this page's IssueRecordControl.
	''' </summary>
	Protected IssueActionTableControl As SeldeTia.UI.Controls.ShowIssuePage.IssueActionTableControl
	''' <summary>
	''' A single OKButton replaces the SaveButton and CancelButton pair of AddIssuePage.
	''' </summary>
	Protected OKButton As ThemeButton
	Protected PageFooter As Footer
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

	#Region "Populate Actions"

	#End Region

	#Region "Populate Controls"


	#End Region

	#Region "OnInit"

	#End Region

	#Region "Ajax Functions"

	#End Region

	#Region "Properties and Functions"


	#End Region

	#Region "Tab Sequence Reset"

	#End Region

End Class

End Namespace
