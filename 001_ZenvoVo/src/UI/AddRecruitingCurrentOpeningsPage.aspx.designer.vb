Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class AddRecruitingCurrentOpeningsPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''Control Head1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''Control ScrollCoordinates.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates

    '''<summary>
    '''Control PageSettings.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings

    '''<summary>
    '''Control SkipNavigationLinks.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SkipNavigationLinks As Global.BaseClasses.Web.UI.WebControls.HyperLink

    '''<summary>
    '''Control PageHeader.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageHeader As Global.ZenvoVo.UI.Header

    '''<summary>
    '''Control Menu.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Menu As Global.ZenvoVo.UI.Menu

    '''<summary>
    '''Control RecruitingCurrentOpeningsDialogIcon.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsDialogIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''Control RecruitingCurrentOpeningsDialogTitle.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsDialogTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control IDLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected IDLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control ID1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1 As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control ID1RequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1RequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control ID1TextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1TextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control ID1FieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1FieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control ID1RecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1RecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control ID1CustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ID1CustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control DateLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Date1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1 As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control Date1RequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1RequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control Date1TextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1TextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control Date1FieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1FieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control Date1RecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1RecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control Date1CustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1CustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control Date1FvDsHyperLink.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Date1FvDsHyperLink As Global.GalveTor.UI.FvDsHyperLink

    '''<summary>
    '''Control TitleLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Title.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Title As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control TitleRequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control TitleTextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control TitleFieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control TitleRecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control TitleCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control ExplantionsLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Explantions.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Explantions As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control ExplantionsRequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control ExplantionsTextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control ExplantionsFieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control ExplantionsRecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control ExplantionsCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control RecruitingCurrentOpeningsRecordControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsRecordControl As Global.ZenvoVo.UI.Controls.AddRecruitingCurrentOpeningsPage.RecruitingCurrentOpeningsRecordControl

    '''<summary>
    '''Control SaveButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SaveButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control CancelButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CancelButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control PageFooter.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageFooter As Global.ZenvoVo.UI.Footer

    '''<summary>
    '''Control ValidationSummary1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''Control Form1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Control Body1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
        'Special Events
        'None.
    End Sub
#Region "ASP.global_asax"
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

End Class

#End Region

End Namespace
