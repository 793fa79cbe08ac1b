#If Not DESIGN Then
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

#End Region

#Region "ShowRecruitingQualificationTablePage Class"

Public Class ShowRecruitingQualificationTablePage
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected RecruitingQualificationTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingQualificationTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruitingQualificationTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected RecruitingQualificationTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected RecruitingQualificationSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected RecruitingQualificationSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected RecruitingQualificationSearchButton As ThemeButton
    Protected QualificationCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected QualificationCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected QualificationCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected QualificationNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected QualificationNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected QualificationNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected RecruitingQualificationNewButton As ThemeButton
    Protected RecruitingQualificationEditButton As ThemeButton
    Protected RecruitingQualificationDeleteButton As ThemeButton
    Protected RecruitingQualificationExportButton As ThemeButton
    Protected RecruitingQualificationPagination As Pagination
    Protected QualificationCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected QualificationCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected QualificationNameLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected QualificationNameLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruitingQualificationTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected RecruitingQualificationTableControl As ZenvoVo.UI.Controls.ShowRecruitingQualificationTablePage.RecruitingQualificationTableControl
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Helper Properties"

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance(), ASP.global_asax)
        End Get
    End Property
#End Region

    Public Sub New()
        AddSpecialEventHookUps
    End Sub

    Public Sub AddSpecialEventHookUps()

    End Sub

End Class

#End Region

End Namespace
#End If
