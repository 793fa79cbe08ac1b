' Declares the controls of a list page that shows records through a table control and its
' RecordRepeater. Around the table sit a search text box and button, drop-down filters on
' RecruiterCode and DepartmentCode, paging controls, and New, Edit, Delete and Export buttons. The
' column headers are FieldSortControl link buttons for five of the six columns. ASP.NET assigns
' each Protected field to the page control with the same ID.
Namespace UI
Partial Public Class ShowRecruitingCurrentOpeningsDetailTablePage
        Inherits BaseApplicationPage

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected RecruitingCurrentOpeningsDetailTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingCurrentOpeningsDetailTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The total item count is shown by a PagingControl with its own Label caption, separate from
    ''' the Pagination control declared further down.
    ''' </summary>
    Protected RecruitingCurrentOpeningsDetailTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected RecruitingCurrentOpeningsDetailTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected RecruitingCurrentOpeningsDetailSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected RecruitingCurrentOpeningsDetailSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected RecruitingCurrentOpeningsDetailSearchButton As ThemeButton
    Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Each filter is a FieldValueFilterControl paired with its DropDownList, and only
    ''' RecruiterCode and DepartmentCode have one.
    ''' </summary>
    Protected RecruiterCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected RecruiterCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DepartmentCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected DepartmentCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected RecruitingCurrentOpeningsDetailNewButton As ThemeButton
    Protected RecruitingCurrentOpeningsDetailEditButton As ThemeButton
    Protected RecruitingCurrentOpeningsDetailDeleteButton As ThemeButton
    Protected RecruitingCurrentOpeningsDetailExportButton As ThemeButton
    Protected RecruitingCurrentOpeningsDetailPagination As Pagination
    ''' <summary>
    ''' Sortable headers come in pairs: a FieldSortControl and the LinkButton whose name adds a
    ''' Button suffix, for example IDLabel and IDLabelButton.
    ''' </summary>
    Protected IDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected IDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected JobCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReferenceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The 1 suffix is needed because RecruiterCodeLabel and DepartmentCodeLabel already name the
    ''' filter captions above, and one class cannot hold two fields with the same name.
    ''' </summary>
    Protected RecruiterCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RecruiterCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DepartmentCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DepartmentCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The JobDescription header is a plain Literal, so unlike the other five columns it has no
    ''' sort control or link button.
    ''' </summary>
    Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruitingCurrentOpeningsDetailTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected RecruitingCurrentOpeningsDetailTableControl As Global.ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControl
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Control Methods"

    ''' <summary>
    ''' Construction follows the same order as on the detail pages: the base constructor, then
    ''' AddSpecialEventHookUps, both before any lifecycle event.
    ''' </summary>
    Sub New()
    
        MyBase.New()
        Me.AddSpecialEventHookUps()
    
    End Sub
    
    Public Sub AddSpecialEventHookUps()
        ' WARNING: DO NOT MODIFY the contents of this method with the code editor.
        
    End Sub
    
#End Region

End Class
End Namespace
