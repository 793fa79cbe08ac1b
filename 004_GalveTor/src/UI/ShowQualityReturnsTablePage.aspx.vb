Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI


Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.BusinessLogicLayer


Namespace UI

''' <summary>
''' List page for quality returns with text search, filters on return number, part number and
''' source, an export button, sorting on every column and paging. Each field is bound to the control
''' with the same ID.
''' </summary>
Public Class ShowQualityReturnsTablePage
    Inherits BaseApplicationPage

    ''' <summary>
    ''' Head1, Form1 and Body1 are the HTML shell elements of the page. Each Protected field here is
    ''' filled only when a markup element has exactly the same ID. Its declared type must also fit
    ''' that element, so renaming either side means renaming both.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' ScrollCoordinates and PageSettings are page-level BaseClasses controls with no per-record
    ''' data. They are declared here only so that code-behind can reach them by the markup IDs.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' The Header, Menu, Footer and Pagination types are written without a namespace. They resolve
    ''' through the enclosing UI namespace or the imported namespaces, so moving the class to
    ''' another namespace can break these declarations.
    ''' </summary>
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected QualityReturnsTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected QualityReturnsTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The total-items display is typed as a PagingControl rather than a Label. The caption beside
    ''' it is the separate QualityReturnsTotalItemsLabel field.
    ''' </summary>
    Protected QualityReturnsTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected QualityReturnsTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' Text search uses three controls that must all exist in the markup: the SearchTextControl
    ''' wrapper, its inner TextBox and the search ThemeButton.
    ''' </summary>
    Protected QualityReturnsSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected QualityReturnsSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected QualityReturnsSearchButton As ThemeButton
    ''' <summary>
    ''' Filter caption and sort header for one field need distinct IDs. The suffix is placed
    ''' inconsistently: ReturnNoLabel / ReturnNoLabel1 and PartNoLabel / PartNoLabel1 put it on the
    ''' sort header, while Source1Label / SourceLabel put it on the caption.
    ''' </summary>
    Protected ReturnNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ReturnNoFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    ''' <summary>
    ''' Each filter pairs a FieldValueFilterControl with the DropDownList inside it, named by adding
    ''' "DropDownList" to the filter ID. The three filters (ReturnNo, PartNo, Source) follow this
    ''' pattern.
    ''' </summary>
    Protected ReturnNoFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected PartNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PartNoFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected PartNoFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected Source1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected SourceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected SourceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' Export uses the same ThemeButton type as the search button.
    ''' </summary>
    Protected QualityReturnsExportButton As ThemeButton
    ''' <summary>
    ''' QualityReturnsPagination is separate from the total-items PagingControl above. Both are
    ''' declared independently, so each needs its own markup element.
    ''' </summary>
    Protected QualityReturnsPagination As Pagination
    ''' <summary>
    ''' Each sortable column pairs a FieldSortControl with the LinkButton that posts the sort
    ''' request back.
    ''' </summary>
    Protected ReturnNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' The naming rule is the sort control ID plus "Button", applied to every column down to
    ''' ResultLabel. Adding a column means adding both fields and both markup IDs.
    ''' </summary>
    Protected ReturnNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReturnDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReturnDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SourceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SourceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PartNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PartNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PartNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PartNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CustomersPartCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CustomersPartCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AmountLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AmountLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected UnitLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected UnitLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BusinessTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BusinessTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ArrivingDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ArrivingDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected EntryNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected EntryNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PriorityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PriorityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReportNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReportNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected OrderNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected OrderNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CARNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CARNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected LotNumberLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected LotNumberLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DepartmentNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DepartmentNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected InspectionPlanLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected InspectionPlanLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' K1Label, K2Label and K3Label follow the same pairing as the other columns; their names are
    ''' used as they stand.
    ''' </summary>
    Protected K1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected K1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected K2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected K2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected K3Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected K3LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected InspectedByLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected InspectedByLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ResultLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ResultLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The repeater that renders one row per record keeps the trailing "0" in its ID. The field
    ''' name must keep it too, or the field stays Nothing.
    ''' </summary>
    Protected QualityReturnsTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' Typed as the page's own table control class, so its members are reachable without a cast
    ''' under Option Strict On.
    ''' </summary>
    Protected QualityReturnsTableControl As GalveTor.UI.Controls.ShowQualityReturnsTablePage.QualityReturnsTableControl
    ''' <summary>
    ''' PageFooter closes the layout opened by PageHeader and Menu; its type resolves the same way
    ''' as theirs.
    ''' </summary>
    Protected PageFooter As Footer
    ''' <summary>
    ''' ValidationSummary1 is the single validation summary declared for the page.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' Control fields are still Nothing here; the control tree is built after construction.
    ''' </summary>
    Public Sub New()
        ' AddSpecialEventHookUps runs inside the constructor, before any control field is
        ' assigned. Code placed there must not dereference those fields, or it throws a
        ' NullReferenceException. ASP.NET builds a new page instance per request, so this call
        ' repeats on every request.
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' The body is empty, so constructing the page wires nothing extra. Because it is Public and
    ''' called from New, anything added here runs once per page instance, ahead of every page
    ''' lifecycle event.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

End Class

End Namespace
