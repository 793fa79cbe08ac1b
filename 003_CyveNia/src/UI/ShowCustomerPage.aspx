<%@ Page Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.ShowCustomerPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTorUI" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="CyveNia" Namespace="CyveNia.UI.Controls.ShowCustomerPage" Assembly="CyveNia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Customer</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" />
<CyveNiaUC:Header ID="PageHeader" runat="server" />
<CyveNiaUC:Menu ID="Menu" runat="server" />
<CyveNia:CustomerRecordControl ID="CustomerRecordControl" runat="server" Table="GalveTor.Business.CustomerTable">
<h2><BaseClasses:Literal ID="CustomerDialogTitle" runat="server" Text="Customer" /></h2>
<table class="record">
<tr><th><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerTitleLabel" runat="server" Text="Customer Title" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerTitle" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" /></th><td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SalesRepresantativeLabel" runat="server" Text="Sales Represantative" /></th><td><BaseClasses:FieldValueLiteral ID="SalesRepresantative" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SupportRepresantativeLabel" runat="server" Text="Support Represantative" /></th><td><BaseClasses:FieldValueLiteral ID="SupportRepresantative" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerTypeLabel" runat="server" Text="Customer Type" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerType" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WebPasswordLabel" runat="server" Text="Web Password" /></th><td><BaseClasses:FieldValueLiteral ID="WebPassword" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th><td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerSinceLabel" runat="server" Text="Customer Since" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerSince" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CurrencyLabel" runat="server" Text="Currency" /></th><td><BaseClasses:FieldValueLiteral ID="Currency" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ABNLabel" runat="server" Text="ABN" /></th><td><BaseClasses:FieldValueLiteral ID="ABN" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ABNBranchLabel" runat="server" Text="ABN Branch" /></th><td><BaseClasses:FieldValueLiteral ID="ABNBranch" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="GLIncomeAccountIDLabel" runat="server" Text="GL Income Account ID" /></th><td><BaseClasses:FieldValueLiteral ID="GLIncomeAccountID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="TermsIDLabel" runat="server" Text="Terms ID" /></th><td><BaseClasses:FieldValueLiteral ID="TermsID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="BankAccountIDLabel" runat="server" Text="Bank Account ID" /></th><td><BaseClasses:FieldValueLiteral ID="BankAccountID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="TaxCodeLabel" runat="server" Text="Tax Code" /></th><td><BaseClasses:FieldValueLiteral ID="TaxCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="UseCustomerTaxCodeLabel" runat="server" Text="Use Customer Tax Code" /></th><td><BaseClasses:FieldValueLiteral ID="UseCustomerTaxCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CreditLimitLabel" runat="server" Text="Credit Limit" /></th><td><BaseClasses:FieldValueLiteral ID="CreditLimit" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CurrentBalanceLabel" runat="server" Text="Current Balance" /></th><td><BaseClasses:FieldValueLiteral ID="CurrentBalance" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="TotalDepositsLabel" runat="server" Text="Total Deposits" /></th><td><BaseClasses:FieldValueLiteral ID="TotalDeposits" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="LastSaleDateLabel" runat="server" Text="Last Sale Date" /></th><td><BaseClasses:FieldValueLiteral ID="LastSaleDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="LastPaymentDateLabel" runat="server" Text="Last Payment Date" /></th><td><BaseClasses:FieldValueLiteral ID="LastPaymentDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="HighestInvoiceAmountLabel" runat="server" Text="Highest Invoice Amount" /></th><td><BaseClasses:FieldValueLiteral ID="HighestInvoiceAmount" runat="server" /></td></tr>
</table>
</CyveNia:CustomerRecordControl>
<CyveNia:EquipmentTableControl ID="EquipmentTableControl" runat="server" Table="CyveNia.Business.EquipmentTable" ParentRecordControl="CustomerRecordControl" ParentColumn="CustomerCode">
<div class="toolbar"><h3><BaseClasses:Literal ID="EquipmentTableTitle" runat="server" Text="Equipment" /></h3>
<span>Items: <BaseClasses:PagingControl ID="EquipmentTotalItems" runat="server"><BaseClasses:Label ID="EquipmentTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span>
<BaseClasses:SearchTextControl ID="EquipmentSearchArea" runat="server"><BaseClasses:TextBox ID="EquipmentSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
<GalveTor:ThemeButton ID="EquipmentSearchButton" runat="server" Text="Search" />
<BaseClasses:Literal ID="DescriptionLabel" runat="server" Text="Description:" />
<BaseClasses:FieldValueFilterControl ID="DescriptionFilter" runat="server"><BaseClasses:DropDownList ID="DescriptionFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:Literal ID="EquipmentTypeCodeLabel" runat="server" Text="Equipment Type Code:" />
<BaseClasses:FieldValueFilterControl ID="EquipmentTypeCodeFilter" runat="server"><BaseClasses:DropDownList ID="EquipmentTypeCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<GalveTor:ThemeButton ID="EquipmentNewButton" runat="server" Text="New" RedirectUrl="AddEquipmentPage.aspx" />
<GalveTor:ThemeButton ID="EquipmentEditButton" runat="server" Text="Edit" RedirectUrl="EditEquipmentPage.aspx?Key={0}" />
<GalveTor:ThemeButton ID="EquipmentDeleteButton" runat="server" Text="Delete" />
<GalveTor:ThemeButton ID="EquipmentExportButton" runat="server" Text="Export" />
<CyveNiaUC:Pagination ID="EquipmentPagination" runat="server" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="EquipmentCodeLabel" runat="server"><BaseClasses:LinkButton ID="EquipmentCodeLabelButton" runat="server" Text="Equipment Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DescriptionLabel1" runat="server"><BaseClasses:LinkButton ID="DescriptionLabel1Button" runat="server" Text="Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EquipmentTypeCodeLabel1" runat="server"><BaseClasses:LinkButton ID="EquipmentTypeCodeLabel1Button" runat="server" Text="Equipment Type Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResourceGroupCodeLabel" runat="server"><BaseClasses:LinkButton ID="ResourceGroupCodeLabelButton" runat="server" Text="Resource Group Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="GroupCodeLabel" runat="server"><BaseClasses:LinkButton ID="GroupCodeLabelButton" runat="server" Text="Group Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ManufaturerCodeLabel" runat="server"><BaseClasses:LinkButton ID="ManufaturerCodeLabelButton" runat="server" Text="Manufaturer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentCodeLabel" runat="server"><BaseClasses:LinkButton ID="DepartmentCodeLabelButton" runat="server" Text="Department Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LocationCodeLabel" runat="server"><BaseClasses:LinkButton ID="LocationCodeLabelButton" runat="server" Text="Location Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WorkCenterCodeLabel" runat="server"><BaseClasses:LinkButton ID="WorkCenterCodeLabelButton" runat="server" Text="Work Center Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyStartDateLabel" runat="server"><BaseClasses:LinkButton ID="WarrantyStartDateLabelButton" runat="server" Text="Warranty Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyEndDateLabel" runat="server"><BaseClasses:LinkButton ID="WarrantyEndDateLabelButton" runat="server" Text="Warranty End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyCostLabel" runat="server"><BaseClasses:LinkButton ID="WarrantyCostLabelButton" runat="server" Text="Warranty Cost" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="WarrantyCoverageLabel" runat="server" Text="Warranty Coverage" /></th><th><BaseClasses:FieldSortControl ID="ModelLabel" runat="server"><BaseClasses:LinkButton ID="ModelLabelButton" runat="server" Text="Model" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ModelYearLabel" runat="server"><BaseClasses:LinkButton ID="ModelYearLabelButton" runat="server" Text="Model Year" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SerialNoLabel" runat="server"><BaseClasses:LinkButton ID="SerialNoLabelButton" runat="server" Text="Serial No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchaseDateLabel" runat="server"><BaseClasses:LinkButton ID="PurchaseDateLabelButton" runat="server" Text="Purchase Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchaseAmountLabel" runat="server"><BaseClasses:LinkButton ID="PurchaseAmountLabelButton" runat="server" Text="Purchase Amount" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="VendorLabel" runat="server"><BaseClasses:LinkButton ID="VendorLabelButton" runat="server" Text="Vendor" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ModelNotesLabel" runat="server" Text="Model Notes" /></th><th><BaseClasses:Literal ID="GeneralNotesLabel" runat="server" Text="General Notes" /></th></tr>
<BaseClasses:RecordRepeater ID="EquipmentTableControlRecordRepeater0" runat="server"><ItemTemplate>
<CyveNia:EquipmentTableControlRecordControl ID="EquipmentTableControlRecordControlRow" runat="server"><tr>
<td><BaseClasses:ImageButton ID="EquipmentRecordRowEditButton" runat="server" RedirectUrl="EditEquipmentPage.aspx?Key={0}" AlternateText="Edit" /> <BaseClasses:ImageButton ID="EquipmentRecordRowViewButton" runat="server" RedirectUrl="ShowEquipmentPage.aspx?Key={0}" AlternateText="View" /> <BaseClasses:TableControlRadioButton ID="EquipmentRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Description" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="EquipmentTypeCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ResourceGroupCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="GroupCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ManufaturerCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="LocationCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="WorkCenterCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyStartDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyEndDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyCost" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyCoverage" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Model" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ModelYear" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="PurchaseDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="PurchaseAmount" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Vendor" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ModelNotes" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="GeneralNotes" runat="server" /></td>
</tr></CyveNia:EquipmentTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</CyveNia:EquipmentTableControl>
<div><GalveTor:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<div><CyveNiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
