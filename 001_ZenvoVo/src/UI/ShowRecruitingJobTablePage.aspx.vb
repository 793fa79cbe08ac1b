#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.UI.BaseApplicationPage
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Utils


#End Region

  
Namespace UI

#Region "Section 1: Do Not Modify This Section."

Partial Public Class ShowRecruitingJobTablePage
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Fields bind by ID to the markup controls of the same name and must stay Protected with
        ''' matching names. IRequiresSessionState grants this page Session access.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        ''' <summary>
        ''' The declarations in this class are the only place these fields appear, and no member of
        ''' this class reads or assigns them, so changing a field's type here must still match the
        ''' control type in the markup.
        ''' </summary>
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        ''' <summary>
        ''' The field Menu shares its name with its type, so inside this class the bare name Menu in
        ''' an expression means the field, not the type.
        ''' </summary>
        Protected PageHeader As Header
        Protected Menu As Menu
        Protected RecruitingJobTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected RecruitingJobTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The paging control and its label are separate fields, so the total-items text and the
        ''' paging behaviour are reached through different references.
        ''' </summary>
        Protected RecruitingJobTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected RecruitingJobTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' The search control, its text box and its button are three separate fields.
        ''' </summary>
        Protected RecruitingJobSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected RecruitingJobSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected RecruitingJobSearchButton As ThemeButton
        ''' <summary>
        ''' JobNameLabel is the filter caption and JobNameLabel1 the sortable header; the suffix
        ''' keeps the field names unique. JobTypeCodeLabel and JobTypeCodeLabel1 follow the same
        ''' rule.
        ''' </summary>
        Protected JobNameLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each filter is a FieldValueFilterControl paired with a DropDownList whose name adds the
        ''' suffix DropDownList.
        ''' </summary>
        Protected JobNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected JobNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected JobTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobTypeCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected JobTypeCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' No handlers for these four buttons are attached anywhere in this class, since
        ''' AddSpecialEventHookUps is empty.
        ''' </summary>
        Protected RecruitingJobNewButton As ThemeButton
        Protected RecruitingJobEditButton As ThemeButton
        Protected RecruitingJobDeleteButton As ThemeButton
        Protected RecruitingJobExportButton As ThemeButton
        Protected RecruitingJobPagination As Pagination
        ''' <summary>
        ''' Each sortable column pairs a FieldSortControl with a LinkButton named by adding Button
        ''' to the sort control's name, as JobNameLabel1 and JobNameLabel1Button show.
        ''' </summary>
        Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected JobCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected JobNameLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected JobNameLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected JobTypeCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected JobTypeCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' Qualifications and description are plain Literals with no button, so those columns
        ''' cannot be sorted, while Hours and Salary can.
        ''' </summary>
        Protected JobQualificationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected HoursLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected HoursLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SalaryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SalaryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The repeater and the table control are typed from the Controls namespace nested under
        ''' this page's name.
        ''' </summary>
        Protected RecruitingJobTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected RecruitingJobTableControl As ZenvoVo.UI.Controls.ShowRecruitingJobTablePage.RecruitingJobTableControl
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' The control fields are still Nothing while the constructor runs.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so base initialisation is complete before
            ' AddSpecialEventHookUps runs.
            MyBase.New()
            ' Because the control fields are still Nothing here, code added to
            ' AddSpecialEventHookUps that dereferences them would throw a NullReferenceException.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Its body is empty, so construction adds nothing beyond the base constructor; it is
        ''' Public, and each call repeats whatever it adds, so a handler attached here would be
        ''' attached twice if the method were called again.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            
        End Sub
        
#End Region

#Region "Event Handlers"
        
#Region "Page Events"
        
     
#End Region
         
    End Class
  
#End Region

End Namespace
