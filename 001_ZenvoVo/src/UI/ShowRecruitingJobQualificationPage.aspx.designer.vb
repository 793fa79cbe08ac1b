Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class ShowRecruitingJobQualificationPage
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
    Protected JobCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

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
    Protected QualificationCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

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
    Protected Degree As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''Control RecruitingJobQualificationRecordControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationRecordControl As Global.ZenvoVo.UI.Controls.ShowRecruitingJobQualificationPage.RecruitingJobQualificationRecordControl

    '''<summary>
    '''Control OKButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected OKButton As Global.GalveTor.UI.ThemeButton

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

End Class

#End Region

End Namespace
