' Code-behind for a searchable, filterable, exportable list of training events. It declares
' control references only and calls an empty hook from its constructor. Unlike the product pages,
' it also declares a Header, a Menu and a skip-navigation link. Six drop-down filters narrow the
' list, three in the search area and three beside column headers, and sixteen sortable headers
' order it. The records go through a RecordRepeater beside TrainingEventsTableControl, with
' Pagination and an item count around them.
Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI


Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.BusinessLogicLayer


Namespace UI

Public Class ShowTrainingEventsTablePage
        Inherits BaseApplicationPage

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' PageHeader is typed as the Header user control, whose Logo image is reachable through
    ''' IHeader.
    ''' </summary>
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected TrainingEventsTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected TrainingEventsTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected TrainingEventsTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected TrainingEventsTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected TrainingEventsSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected TrainingEventsSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected TrainingEventsSearchButton As ThemeButton
    ''' <summary>
    ''' Filter captions and sort headers use inconsistent suffixes. EventTitleLabel is the filter's
    ''' Literal and EventTitleLabel1 the sort control. By contrast, CourseName1Label and
    ''' Status1Label are filter Literals, while CourseNameLabel and StatusLabel are sort controls.
    ''' </summary>
    Protected EventTitleLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EventTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected EventTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected CourseName1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected CourseNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected CourseNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected Status1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected StatusFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected StatusFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' TrainingEventsExportButton is a ThemeButton with no handler attached in this class.
    ''' </summary>
    Protected TrainingEventsExportButton As ThemeButton
    Protected TrainingEventsPagination As Pagination
    ''' <summary>
    ''' Sixteen sortable columns follow. Each is a FieldSortControl with a LinkButton named by
    ''' adding Button to its name, for example EventNoLabel1 and EventNoLabel1Button.
    ''' </summary>
    Protected EventNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected EventNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected EventTitleLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected EventTitleLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CourseCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CourseCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CourseNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CourseNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TypeDescription, Category and InstructorName each declare a FieldValueFilterControl and
    ''' DropDownList next to their sort control, so these columns are both sortable and filterable.
    ''' </summary>
    Protected TypeDescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TypeDescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TypeDescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected TypeDescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected CategoryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CategoryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CategoryFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected CategoryFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected RefStandardLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RefStandardLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RefAuditLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RefAuditLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected InstructorNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected InstructorNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected InstructorNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected InstructorNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' Scheduled and actual start and end dates are four separate sortable columns, followed by
    ''' budget and actual cost.
    ''' </summary>
    Protected ScheduledStartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ScheduledStartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ScheduledEndDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ScheduledEndDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ActualStartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ActualStartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ActualEndDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ActualEndDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BudgetCostLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BudgetCostLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ActualCostLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ActualCostLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Records are repeated through this RecordRepeater, declared beside a
    ''' TrainingEventsTableControl whose type sits under
    ''' GalveTor.UI.Controls.ShowTrainingEventsTablePage, a name distinct from this page class.
    ''' </summary>
    Protected TrainingEventsTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected TrainingEventsTableControl As GalveTor.UI.Controls.ShowTrainingEventsTablePage.TrainingEventsTableControl
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' The hook is called from the constructor, before the control tree exists, so it cannot reach
    ''' the filters, sort controls or export button declared above.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' The body is empty, so constructing this page attaches no event handlers.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

End Class

End Namespace
