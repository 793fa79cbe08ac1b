Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class AddRecruitingJobQualificationPage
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
    '''Control RecruitingJobQualificationDialogIcon.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationDialogIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''Control RecruitingJobQualificationDialogTitle.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationDialogTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control JobCodeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control JobCode.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCode As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control JobCodeRequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control JobCodeTextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control JobCodeFieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control JobCodeRecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control JobCodeCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control QualificationCodeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control QualificationCode.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCode As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control QualificationCodeRequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control QualificationCodeTextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control QualificationCodeFieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control QualificationCodeRecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control QualificationCodeCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control DegreeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control Degree.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Degree As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox

    '''<summary>
    '''Control DegreeRequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''Control DegreeTextBoxMaxLengthValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    '''<summary>
    '''Control DegreeFieldValueValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator

    '''<summary>
    '''Control DegreeRecordControlCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    '''<summary>
    '''Control DegreeCustomValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator

    '''<summary>
    '''Control RecruitingJobQualificationRecordControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationRecordControl As Global.ZenvoVo.UI.Controls.AddRecruitingJobQualificationPage.RecruitingJobQualificationRecordControl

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

#Region "Utility Functions"

#End Region
End Class

#End Region

End Namespace
