Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class ShowRecruitingJobQualificationTablePage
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
    '''Control RecruitingJobQualificationTableIcon.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTableIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''Control RecruitingJobQualificationTableTitle.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control RecruitingJobQualificationTotalItems.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''Control RecruitingJobQualificationTotalItemsLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''Control RecruitingJobQualificationSearchArea.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''Control RecruitingJobQualificationSearchAreaTextBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control RecruitingJobQualificationSearchButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationSearchButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control JobCodeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control JobCodeFilter.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''Control JobCodeFilterDropDownList.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control DegreeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control DegreeFilter.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''Control DegreeFilterDropDownList.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control RecruitingJobQualificationNewButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationNewButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingJobQualificationEditButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationEditButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingJobQualificationDeleteButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationDeleteButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingJobQualificationExportButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationExportButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingJobQualificationPagination.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationPagination As Global.GalveTor.UI.Pagination

    '''<summary>
    '''Control JobCodeLabel1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control JobCodeLabel1Button.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected JobCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control QualificationCodeLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control QualificationCodeLabelButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected QualificationCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control DegreeLabel1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control DegreeLabel1Button.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DegreeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control RecruitingJobQualificationTableControlRecordRepeater0.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''Control RecruitingJobQualificationTableControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingJobQualificationTableControl As Global.ZenvoVo.UI.Controls.ShowRecruitingJobQualificationTablePage.RecruitingJobQualificationTableControl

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
