Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class ShowRecruitingCurrentOpeningsPage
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
    Protected ID1 As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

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
    Protected Date1 As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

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
    Protected Title As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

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
    Protected Explantions As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''Control RecruitingCurrentOpeningsRecordControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsRecordControl As Global.ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsPage.RecruitingCurrentOpeningsRecordControl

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
