' Declares the control fields of a page that lists customer tasks in a table, plus a constructor
' that runs an empty hook-up method. The table has search, a customer-code filter, paging,
' sortable column headers, and new, edit, delete and export buttons. All behavior comes from
' BaseApplicationPage and from the controls the framework assigns to these fields by ID.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI

#End Region

Namespace UI

    Public Class ShowCustomerTaskTablePage
        Inherits BaseApplicationPage

#Region "Controls"

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CustomerTaskTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected CustomerTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected CustomerTaskSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected CustomerTaskSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected CustomerTaskSearchButton As ThemeButton
        ''' <summary>
        ''' A plain literal labelling the filter drop-down. The column header for the same field is
        ''' CustomerCodeLabel1, a sort control, so the suffix keeps the two IDs distinct.
        ''' </summary>
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected CustomerCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected CustomerTaskNewButton As ThemeButton
        Protected CustomerTaskEditButton As ThemeButton
        Protected CustomerTaskDeleteButton As ThemeButton
        Protected CustomerTaskExportButton As ThemeButton
        Protected CustomerTaskPagination As Pagination
        ''' <summary>
        ''' Each sortable column pairs a FieldSortControl with a LinkButton whose name adds the
        ''' Button suffix.
        ''' </summary>
        Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaskDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CustomerCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' Explanations has a plain literal header and no sort control or link button among these
        ''' fields.
        ''' </summary>
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SalesRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SalesRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CustomerTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' Table control from the namespace named after this page.
        ''' </summary>
        Protected CustomerTaskTableControl As GalveTor.UI.Controls.ShowCustomerTaskTablePage.CustomerTaskTableControl
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

        ''' <summary>
        ''' Empty, so no handlers are attached when the page is constructed.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

    End Class
End Namespace
