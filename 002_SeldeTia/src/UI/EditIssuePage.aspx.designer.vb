Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls

Namespace UI


Partial Public Class EditIssuePage
    Inherits GalveTor.UI.BaseApplicationPage

    
    Protected Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    
    Protected IssueDialogIcon As BaseClasses.Web.UI.WebControls.Image

    
    Protected IssueDialogTitle As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueIDLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueID As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
    Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
    Protected IssueTitleLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected IssueTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected IssueTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected IssueTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected IssueTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected IssueTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected IssueDateLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected IssueDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected IssueDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected IssueDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected IssueDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected IssueDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected IssueDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink

    
    Protected ProblemLabel As BaseClasses.Web.UI.WebControls.Literal

    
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

    
    Protected SupportRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected SupportRepresentative As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected SupportRepresentativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected SupportRepresentativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected SupportRepresentativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected SupportRepresentativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected SupportRepresentativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
    Protected ProductCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected ProductCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected ProductCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected ProductCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected ProductCodeFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink

    
    Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected SerialNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected SerialNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected SerialNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected SerialNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected SerialNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected ResolutionLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Resolution As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected ResolutionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected ResolutionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected ResolutionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected ResolutionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected ResolutionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected CloseDateLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected CloseDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected CloseDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected CloseDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected CloseDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected CloseDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected CloseDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected CloseDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink

    
    Protected SatisfactionLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Satisfaction As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
    Protected SatisfactionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected SatisfactionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
    Protected SatisfactionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected SatisfactionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected SatisfactionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected SeverityLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Severity As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
    Protected SeverityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected SeverityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected SeverityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected SeverityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Status As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
    Protected StatusRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
    Protected StatusFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
    Protected StatusRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
    Protected StatusCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
    Protected IssueRecordControl As SeldeTia.UI.Controls.EditIssuePage.IssueRecordControl

    
    Protected IssueActionTableIcon As BaseClasses.Web.UI.WebControls.Image

    
    Protected IssueActionTableTitle As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueActionTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    
    Protected IssueActionTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    
    Protected IssueActionAddButton As ThemeButton

    
    Protected ActionDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected ActionDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected ActionDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Attachment1Label As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Attachment2Label As BaseClasses.Web.UI.WebControls.Literal

    
    Protected Attachment3Label As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueActionTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    
    Protected IssueActionTableControl As SeldeTia.UI.Controls.EditIssuePage.IssueActionTableControl

    
    Protected SaveButton As ThemeButton

    
    Protected CancelButton As ThemeButton

    
    Protected PageFooter As SeldeTia.UI.Footer

    
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    
    Protected Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    
    Protected Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property
End Class
End Namespace
