Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls

Namespace UI


Partial Public Class ShowIssueTablePage
    Inherits GalveTor.UI.BaseApplicationPage

    
    Protected Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    
    Protected IssueTableIcon As BaseClasses.Web.UI.WebControls.Image

    
    Protected IssueTableTitle As BaseClasses.Web.UI.WebControls.Literal

    
    Protected IssueTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    
    Protected IssueTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    
    Protected IssueSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl

    
    Protected IssueSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox

    
    Protected IssueSearchButton As ThemeButton

    
    Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected CustomerCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
    Protected CustomerCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected ProductCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
    Protected ProductCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
    Protected IssueNewButton As ThemeButton

    
    Protected IssueEditButton As ThemeButton

    
    Protected IssueDeleteButton As ThemeButton

    
    Protected IssueExportButton As ThemeButton

    
    Protected IssuePagination As GalveTor.UI.Pagination

    
    Protected IssueIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected IssueIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected CustomerCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected CustomerCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected IssueTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected IssueTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected IssueDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected IssueDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected ProblemLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected CustomerContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected SupportRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected SupportRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected ProductCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected ProductCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected SerialNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected ProjectDocNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected ProjectDocNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected ResolutionLabel As BaseClasses.Web.UI.WebControls.Literal

    
    Protected CloseDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected CloseDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected SatisfactionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected SatisfactionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected SeverityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected SeverityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected Severity1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
    Protected Severity1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
    Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
    Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
    Protected Status1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
    Protected Status1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
    Protected IssueTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    
    Protected IssueTableControl As SeldeTia.UI.Controls.ShowIssueTablePage.IssueTableControl

    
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
