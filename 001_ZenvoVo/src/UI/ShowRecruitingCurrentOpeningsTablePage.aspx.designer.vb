Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Security.Principal
Imports System.Web

Namespace UI

#Region "Section 2: Do not modify this section."
Partial Public Class ShowRecruitingCurrentOpeningsTablePage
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
    '''Control RecruitingCurrentOpeningsTableIcon.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTableIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''Control RecruitingCurrentOpeningsTableTitle.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control RecruitingCurrentOpeningsTotalItems.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''Control RecruitingCurrentOpeningsTotalItemsLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''Control RecruitingCurrentOpeningsSearchArea.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''Control RecruitingCurrentOpeningsSearchAreaTextBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control RecruitingCurrentOpeningsSearchButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsSearchButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingCurrentOpeningsFilterButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsFilterButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control DateLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control DateFilter.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateFilter As Global.BaseClasses.Web.UI.WebControls.DateFieldValueFilterControl

    '''<summary>
    '''Control DateFilterTextBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateFilterTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control TitleLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control TitleFilter.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''Control TitleFilterDropDownList.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Control RecruitingCurrentOpeningsNewButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsNewButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingCurrentOpeningsEditButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsEditButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingCurrentOpeningsDeleteButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsDeleteButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingCurrentOpeningsExportButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsExportButton As Global.GalveTor.UI.ThemeButton

    '''<summary>
    '''Control RecruitingCurrentOpeningsPagination.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsPagination As Global.GalveTor.UI.Pagination

    '''<summary>
    '''Control IDLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected IDLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control IDLabelButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected IDLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control DateLabel1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control DateLabel1Button.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DateLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control TitleLabel1.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''Control TitleLabel1Button.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TitleLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''Control ExplantionsLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ExplantionsLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Control RecruitingCurrentOpeningsTableControlRecordRepeater0.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''Control RecruitingCurrentOpeningsTableControl.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RecruitingCurrentOpeningsTableControl As Global.ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsTablePage.RecruitingCurrentOpeningsTableControl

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
