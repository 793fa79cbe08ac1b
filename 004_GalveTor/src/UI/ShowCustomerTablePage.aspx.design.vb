#Region " Imports "

Option Strict On
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.ComponentModel
Imports System.Web.SessionState
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data

#End Region

Namespace UI
    
#Region " Class Definition "

Partial Public Class ShowCustomerTablePage
    Inherits BaseApplicationPage 
    Implements IRequiresSessionState
	
#Region "Page Controls"

''' <summary>
''' Same binding rule as the other fields: each name must equal its control's ID in the page markup,
''' and a field with no matching control stays Nothing. For this class, Profile and
''' ApplicationInstance are declared in the code-behind file. Adding them here too would be a
''' duplicate member error.
''' </summary>
Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    
    ''' <summary>
    ''' Assigned while ASP.NET builds the control tree, after the constructor has run. The
    ''' constructor and AddSpecialEventHookUps therefore see these fields as Nothing.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    
    ''' <summary>
    ''' Read from the CustomerTableIcon Image property on the client.
    ''' </summary>
    Protected CustomerTableIcon As BaseClasses.Web.UI.WebControls.Image
    
    ''' <summary>
    ''' Read from the CustomerTableTitle Literal property on the client.
    ''' </summary>
    Protected CustomerTableTitle As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Displays the current page number and the total number of pages.
    ''' </summary>
    Protected CustomerTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    
    ''' <summary>
    ''' Provides a label for the CustomerTotalItems control.
    ''' </summary>
    Protected CustomerTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    
    ''' <summary>
    ''' Renders a search box with a magnifying glass icon in the Firefox browser, and a regular textbox and search button for other browsers.
    ''' </summary>
    Protected CustomerSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    
    ''' <summary>
    ''' Use this in the search tool.
    ''' </summary>
    Protected CustomerSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    
    ''' <summary>
    ''' When clicked, this field launches the search operation on the page.
    ''' </summary>
    Protected CustomerSearchButton As ThemeButton
    
    ''' <summary>
    ''' Read from the CategoryIDLabel Literal property on the client.
    ''' </summary>
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' The CategoryID field or column allows you to specify a filter on records in the table using a drop-down list of category values.
    ''' </summary>
    Protected CategoryIDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
    ''' <summary>
    ''' Use this drop down list to select a filter in table search. 
    ''' </summary>
    Protected CategoryIDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    
    ''' <summary>
    ''' When clicked, this button takes you to a page to enter a new Customer record into the database.
    ''' </summary>
    Protected CustomerNewButton As ThemeButton
    
    ''' <summary>
    ''' Bound by the ID CustomerEditButton like the other ThemeButton fields. Renaming it requires
    ''' the same change to the ID in the markup.
    ''' </summary>
    Protected CustomerEditButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, this button deletes the selected record in the CustomerTableControl on the client.
    ''' </summary>
    Protected CustomerDeleteButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, the button exports all records to Excel from the Customer table using the view defined by the View panel.
    ''' </summary>
    Protected CustomerExportButton As ThemeButton
    
    ''' <summary>
    ''' A compound control comprised of buttons, a drop-down list, and HTML for pagination. Used by a table or grid.
    ''' </summary>
    Protected CustomerPagination As Pagination
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SupplierCode" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CustomerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SupplierTitle" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CustomerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CategoryIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "CategoryID" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CategoryIDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected SalesRepresantativeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SalesRepresantative" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected SalesRepresantativeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SupportRepresantative" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected SupportRepresantativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CustomerTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "CustomerType" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CustomerTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Read from the ExplanationsLabel Literal property on the client.
    ''' </summary>
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SupplierSince" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CustomerSinceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected ABNLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "ABN" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected ABNLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "ABNBranch" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected ABNBranchLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' This repeater renders the individual record rows from the Customer table.
    ''' </summary>
    Protected CustomerTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    
    ''' <summary>
    ''' Stores table-level control and column name properties for the CustomerTableControl. Stores a collection of CustomerTableControlRow objects corresponding to the records or rows shown on the page.
    ''' </summary>
    Protected CustomerTableControl As GalveTor.UI.Controls.ShowCustomerTablePage.CustomerTableControl
    
    ''' <summary>
    ''' A compound control consisting of phone, email, and address labels that render on every page. Comes with two sizes.
    ''' </summary>
    Protected PageFooter As Footer
    
    ''' <summary>
    ''' Displays an error message for each validator.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    
    ''' <summary>
    ''' Only one visible server-side form is allowed per page. The search box, search button,
    ''' category filter, pagination and table buttons post back, so they must be inside it for their
    ''' events to reach the server.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    
    ''' <summary>
    ''' The body element is bound as a generic HTML control so attributes can be set from code. It
    ''' stays Nothing unless the markup marks it runat="server" with this ID.
    ''' </summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
	
#End Region

End Class

#End Region

End Namespace
