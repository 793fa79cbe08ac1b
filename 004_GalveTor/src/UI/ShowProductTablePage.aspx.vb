' Code-behind for a paged, searchable list of products. It only declares references to the page's
' controls and calls an empty hook from the constructor. The controls fall into a search box with
' its button, a category drop-down filter, pagination with an item count, sortable column headers,
' and a repeater beside ProductTableControl. All of these carry their behaviour in their own
' types.
Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI


Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.BusinessLogicLayer


Namespace UI

Public Class ShowProductTablePage
        Inherits BaseApplicationPage

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected ProductTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ProductTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected ProductTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' The SearchTextControl, its TextBox and ProductSearchButton are three separate fields that
    ''' together form the search area.
    ''' </summary>
    Protected ProductSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected ProductSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected ProductSearchButton As ThemeButton
    ''' <summary>
    ''' CategoryIDLabel is the filter's Literal caption, while CategoryIDLabel1 further down is the
    ''' sortable column header; the suffix keeps the two IDs distinct.
    ''' </summary>
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CategoryIDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected CategoryIDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected ProductPagination As Pagination
    ''' <summary>
    ''' Each of the five sortable columns is a FieldSortControl paired with a LinkButton whose name
    ''' adds Button to the sort control's name.
    ''' </summary>
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ProductCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ProductNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CategoryIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CategoryIDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StockCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StockCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ShortDescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ShortDescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ProductTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ProductTableControl As GalveTor.UI.Controls.ShowProductTablePage.ProductTableControl
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' This runs before the controls are assigned, so the hook could not reach them from here.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

End Class

End Namespace
