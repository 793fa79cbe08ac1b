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

Partial Public Class AddSupplierPage
    Inherits BaseApplicationPage 
    Implements IRequiresSessionState
	
#Region "Page Controls"

''' <summary>
''' Field for the server-side head element. ASP.NET assigns each control in the page markup to the
''' protected field whose name matches its ID. This name, and every field name in this region, must
''' therefore equal the markup ID exactly. A field with no matching control stays Nothing. A control
''' whose type cannot be assigned to the field's type fails when ASP.NET builds the page. Declare
''' each field in only one part of this partial class, because a second declaration in the
''' code-behind file is a duplicate member error.
''' </summary>
Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    
    ''' <summary>
    ''' ScrollCoordinates and PageSettings are bound by ID like the other fields. They are assigned
    ''' while the control tree is built, which happens after the constructor, so code that runs from
    ''' New sees them as Nothing.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    
    ''' <summary>
    ''' Read from the SupplierDialogIcon Image property on the client.
    ''' </summary>
    Protected SupplierDialogIcon As BaseClasses.Web.UI.WebControls.Image
    
    ''' <summary>
    ''' Read from the SupplierDialogTitle Literal property on the client.
    ''' </summary>
    Protected SupplierDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Reads and writes to the SupplierCode FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the SupplierCodeLabel Literal property on the client.
    ''' </summary>
    Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the SupplierCode value is entered on the client.
    ''' </summary>
    Protected SupplierCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected SupplierCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierCode value on the client.
    ''' </summary>
    Protected SupplierCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierCode on the client.
    ''' </summary>
    Protected SupplierCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierCode on the client.
    ''' </summary>
    Protected SupplierCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the SupplierTitle FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected SupplierTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the SupplierTitleLabel Literal property on the client.
    ''' </summary>
    Protected SupplierTitleLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the SupplierTitle value is entered on the client.
    ''' </summary>
    Protected SupplierTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected SupplierTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierTitle value on the client.
    ''' </summary>
    Protected SupplierTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierTitle on the client.
    ''' </summary>
    Protected SupplierTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierTitle on the client.
    ''' </summary>
    Protected SupplierTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the CategoryID FieldValueDropDown.DropDownList.SelectedValue property on the client.
    ''' </summary>
    Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    
    ''' <summary>
    ''' Read from the CategoryIDLabel Literal property on the client.
    ''' </summary>
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the CategoryID value is entered on the client.
    ''' </summary>
    Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Tests the validity of the CategoryID value on the client.
    ''' </summary>
    Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the CategoryID on the client.
    ''' </summary>
    Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the CategoryID on the client.
    ''' </summary>
    Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' You can set the Text, NavigateUrl, Target, CssClass, Visible Image.ImageUrl, and AlternateText properties of this control.
    ''' </summary>
    Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
    
    ''' <summary>
    ''' Reads and writes to the PurchaseRepresantative FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected PurchaseRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the PurchaseRepresantativeLabel Literal property on the client.
    ''' </summary>
    Protected PurchaseRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the PurchaseRepresantative value is entered on the client.
    ''' </summary>
    Protected PurchaseRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected PurchaseRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the PurchaseRepresantative value on the client.
    ''' </summary>
    Protected PurchaseRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the PurchaseRepresantative on the client.
    ''' </summary>
    Protected PurchaseRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the PurchaseRepresantative on the client.
    ''' </summary>
    Protected PurchaseRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the SupportRepresantative FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected SupportRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the SupportRepresantativeLabel Literal property on the client.
    ''' </summary>
    Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the SupportRepresantative value is entered on the client.
    ''' </summary>
    Protected SupportRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected SupportRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the SupportRepresantative value on the client.
    ''' </summary>
    Protected SupportRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the SupportRepresantative on the client.
    ''' </summary>
    Protected SupportRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the SupportRepresantative on the client.
    ''' </summary>
    Protected SupportRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the SupplierType FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected SupplierType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the SupplierTypeLabel Literal property on the client.
    ''' </summary>
    Protected SupplierTypeLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the SupplierType value is entered on the client.
    ''' </summary>
    Protected SupplierTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected SupplierTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierType value on the client.
    ''' </summary>
    Protected SupplierTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierType on the client.
    ''' </summary>
    Protected SupplierTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the SupplierType on the client.
    ''' </summary>
    Protected SupplierTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the Explanations FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the ExplanationsLabel Literal property on the client.
    ''' </summary>
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the Explanations value is entered on the client.
    ''' </summary>
    Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the Explanations value on the client.
    ''' </summary>
    Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the Explanations on the client.
    ''' </summary>
    Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the Explanations on the client.
    ''' </summary>
    Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the CustomerSince FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected CustomerSince As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the CustomerSinceLabel Literal property on the client.
    ''' </summary>
    Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the CustomerSince value is entered on the client.
    ''' </summary>
    Protected CustomerSinceRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected CustomerSinceTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the CustomerSince value on the client.
    ''' </summary>
    Protected CustomerSinceFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the CustomerSince on the client.
    ''' </summary>
    Protected CustomerSinceRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the CustomerSince on the client.
    ''' </summary>
    Protected CustomerSinceCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' You can set the Text, NavigateUrl, Target, CssClass, Visible Image.ImageUrl, and AlternateText properties of this control.
    ''' </summary>
    Protected CustomerSinceFvDsHyperLink As FvDsHyperLink
    
    ''' <summary>
    ''' Reads and writes to the ABN FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected ABN As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the ABNLabel Literal property on the client.
    ''' </summary>
    Protected ABNLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the ABN value is entered on the client.
    ''' </summary>
    Protected ABNRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected ABNTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the ABN value on the client.
    ''' </summary>
    Protected ABNFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the ABN on the client.
    ''' </summary>
    Protected ABNRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the ABN on the client.
    ''' </summary>
    Protected ABNCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Reads and writes to the ABNBranch FieldValueTextBox.TextBoxField property on the client.
    ''' </summary>
    Protected ABNBranch As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    ''' <summary>
    ''' Read from the ABNBranchLabel Literal property on the client.
    ''' </summary>
    Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Tests whether the ABNBranch value is entered on the client.
    ''' </summary>
    Protected ABNBranchRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    ''' <summary>
    ''' Restricts the user from entering more than the allowed number of characters.
    ''' </summary>
    Protected ABNBranchTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    ''' <summary>
    ''' Tests the validity of the ABNBranch value on the client.
    ''' </summary>
    Protected ABNBranchFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    ''' <summary>
    ''' Tests the validity of the ABNBranch on the client.
    ''' </summary>
    Protected ABNBranchRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    ''' <summary>
    ''' Tests the validity of the ABNBranch on the client.
    ''' </summary>
    Protected ABNBranchCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    
    ''' <summary>
    ''' Stores information about a single Supplier record and allows inserting, editing and deleting that Supplier.
    ''' </summary>
    Protected SupplierRecordControl As GalveTor.UI.Controls.AddSupplierPage.SupplierRecordControl
    
    ''' <summary>
    ''' Read from the SupplierTaskTableIcon Image property on the client.
    ''' </summary>
    Protected SupplierTaskTableIcon As BaseClasses.Web.UI.WebControls.Image
    
    ''' <summary>
    ''' Read from the SupplierTaskTableTitle Literal property on the client.
    ''' </summary>
    Protected SupplierTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Displays the current page number and the total number of pages.
    ''' </summary>
    Protected SupplierTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    
    ''' <summary>
    ''' Provides a label for the SupplierTaskTotalItems control.
    ''' </summary>
    Protected SupplierTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    
    ''' <summary>
    ''' When clicked, this button takes you to a page to enter a new Task record into the database.
    ''' </summary>
    Protected SupplierTaskAddButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, this button deletes the selected record in the SupplierTaskTableControl on the client.
    ''' </summary>
    Protected SupplierTaskDeleteButton As ThemeButton
    
    ''' <summary>
    ''' A compound control comprised of buttons, a drop-down list, and HTML for pagination. Used by a table or grid.
    ''' </summary>
    Protected Pagination As Pagination
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "TaskID" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected TaskIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected TaskDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "TaskDate" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected TaskDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "TaskDescription" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Read from the ExplanationsLabel1 Literal property on the client.
    ''' </summary>
    Protected ExplanationsLabel1 As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "SupplierContact" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected SupplierContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "PurchasingRepresentative" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected PurchasingRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' This repeater renders the individual record rows from the SupplierTask table.
    ''' </summary>
    Protected SupplierTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    
    ''' <summary>
    ''' Stores table-level control and column name properties for the SupplierTaskTableControl. Stores a collection of SupplierTaskTableControlRow objects corresponding to the records or rows shown on the page.
    ''' </summary>
    Protected SupplierTaskTableControl As GalveTor.UI.Controls.AddSupplierPage.SupplierTaskTableControl
    
    ''' <summary>
    ''' Read from the SupplierContactTableIcon Image property on the client.
    ''' </summary>
    Protected SupplierContactTableIcon As BaseClasses.Web.UI.WebControls.Image
    
    ''' <summary>
    ''' Read from the SupplierContactTableTitle Literal property on the client.
    ''' </summary>
    Protected SupplierContactTableTitle As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Displays the current page number and the total number of pages.
    ''' </summary>
    Protected SupplierContactTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    
    ''' <summary>
    ''' Provides a label for the SupplierContactTotalItems control.
    ''' </summary>
    Protected SupplierContactTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    
    ''' <summary>
    ''' When clicked, this button takes you to a page to enter a new Contact record into the database.
    ''' </summary>
    Protected SupplierContactAddButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, this button deletes the selected record in the SupplierContactTableControl on the client.
    ''' </summary>
    Protected SupplierContactDeleteButton As ThemeButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected ContactNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "ContactName" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected ContactNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected PositionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Position" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected PositionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected TelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Telephone" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected TelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected FaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Fax" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected FaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected EmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Email" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected EmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Read from the NotesLabel Literal property on the client.
    ''' </summary>
    Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' This repeater renders the individual record rows from the SupplierContact table.
    ''' </summary>
    Protected SupplierContactTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    
    ''' <summary>
    ''' Stores table-level control and column name properties for the SupplierContactTableControl. Stores a collection of SupplierContactTableControlRow objects corresponding to the records or rows shown on the page.
    ''' </summary>
    Protected SupplierContactTableControl As GalveTor.UI.Controls.AddSupplierPage.SupplierContactTableControl
    
    ''' <summary>
    ''' Read from the SupplierAddressTableIcon Image property on the client.
    ''' </summary>
    Protected SupplierAddressTableIcon As BaseClasses.Web.UI.WebControls.Image
    
    ''' <summary>
    ''' Read from the SupplierAddressTableTitle Literal property on the client.
    ''' </summary>
    Protected SupplierAddressTableTitle As BaseClasses.Web.UI.WebControls.Literal
    
    ''' <summary>
    ''' Displays the current page number and the total number of pages.
    ''' </summary>
    Protected SupplierAddressTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    
    ''' <summary>
    ''' Provides a label for the SupplierAddressTotalItems control.
    ''' </summary>
    Protected SupplierAddressTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    
    ''' <summary>
    ''' When clicked, this button takes you to a page to enter a new SupplierAddress record into the database.
    ''' </summary>
    Protected SupplierAddressAddButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, this button deletes the selected record in the SupplierAddressTableControl on the client.
    ''' </summary>
    Protected SupplierAddressDeleteButton As ThemeButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected AddressTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "AddressTitle" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected AddressTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected StreetLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Street" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected StreetLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected Street2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Street2" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected Street2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected TelephoneLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Telephone" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected TelephoneLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected FaxLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "Fax" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected FaxLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected ZipCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "ZipCode" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected ZipCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "City" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' Performs a sort operation by changing the "SortField" and "SortExpression" values and optionally toggling the "Order" value of the SortProperties.
    ''' </summary>
    Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    
    ''' <summary>
    ''' Performs a sort operation on the field "State" and toggles the SortProperty.Order value of the SortProperties object.
    ''' </summary>
    Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    
    ''' <summary>
    ''' This repeater renders the individual record rows from the SupplierAddress table.
    ''' </summary>
    Protected SupplierAddressTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    
    ''' <summary>
    ''' Stores table-level control and column name properties for the SupplierAddressTableControl. Stores a collection of SupplierAddressTableControlRow objects corresponding to the records or rows shown on the page.
    ''' </summary>
    Protected SupplierAddressTableControl As GalveTor.UI.Controls.AddSupplierPage.SupplierAddressTableControl
    
    ''' <summary>
    ''' When clicked, this button saves the data on the page and all the custom changes made in the PreSave event.
    ''' </summary>
    Protected SaveButton As ThemeButton
    
    ''' <summary>
    ''' When clicked, this button discards any changes made on the user interface controls on the client.
    ''' </summary>
    Protected CancelButton As ThemeButton
    
    ''' <summary>
    ''' A compound control consisting of phone, email, and address labels that render on every page. Comes with two sizes.
    ''' </summary>
    Protected PageFooter As Footer
    
    ''' <summary>
    ''' Displays an error message for each validator.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    
    ''' <summary>
    ''' Web Forms allows only one visible server-side form per page. Buttons, text boxes, drop-downs
    ''' and validators that post back must sit inside it, or ASP.NET raises an error when it renders
    ''' them.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    
    ''' <summary>
    ''' The body element is bound as a generic HTML control so its attributes can be set from code.
    ''' The field stays Nothing unless the markup marks the body runat="server" with this ID.
    ''' </summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
    
#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Typed access to the current user's profile. It is read from Context on every call and never
    ''' cached in the page.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' Context.Profile is declared as ProfileBase. Under Option Strict On, the narrowing to
            ' DefaultProfile needs this explicit CType. CType throws InvalidCastException when the
            ' profile object is not a DefaultProfile or a subclass of it. When Context.Profile is
            ' Nothing, the property returns Nothing.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the application object as ASP.global_asax, the class ASP.NET compiles from
    ''' Global.asax, so its members can be used without a cast at each call site. This type exists
    ''' only when the application has a Global.asax, so removing that file breaks this property at
    ''' compile time.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' HttpApplication instances are pooled and reused across requests, so state kept on
            ' this object is not per-request. CType throws InvalidCastException if the running
            ' application object is of another type.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
	
#End Region

End Class

#End Region
  
End Namespace
