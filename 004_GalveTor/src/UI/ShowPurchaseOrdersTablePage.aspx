<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowPurchaseOrdersTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowPurchaseOrdersTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Purchase Orders</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:PurchaseOrdersTableControl ID="PurchaseOrdersTableControl" runat="server" Table="GalveTor.Business.PurchaseOrdersView">
    <h2 class="tableTitle"><BaseClasses:Image ID="PurchaseOrdersTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="PurchaseOrdersTableTitle" runat="server" Text="Purchase Orders" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="PurchaseOrdersSearchArea" runat="server"><BaseClasses:TextBox ID="PurchaseOrdersSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="PurchaseOrdersSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="Status1Label" runat="server" Text="Status" />: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="SupplierTitle1Label" runat="server" Text="Supplier Title" />: <BaseClasses:FieldValueFilterControl ID="SupplierTitleFilter" runat="server" Column="SupplierTitle"><BaseClasses:DropDownList ID="SupplierTitleFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="InventoryName1Label" runat="server" Text="Inventory Name" />: <BaseClasses:FieldValueFilterControl ID="InventoryNameFilter" runat="server" Column="InventoryName"><BaseClasses:DropDownList ID="InventoryNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="PurchaseOrdersExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="PurchaseOrdersPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="PurchaseOrdersTotalItems" runat="server"><BaseClasses:Label ID="PurchaseOrdersTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="OrderNoLabel1" runat="server" Column="OrderNo"><BaseClasses:LinkButton ID="OrderNoLabel1Button" runat="server" Text="Order No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OrderDateLabel" runat="server" Column="OrderDate"><BaseClasses:LinkButton ID="OrderDateLabelButton" runat="server" Text="Order Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierCodeLabel" runat="server" Column="SupplierCode"><BaseClasses:LinkButton ID="SupplierCodeLabelButton" runat="server" Text="Supplier Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierTitleLabel" runat="server" Column="SupplierTitle"><BaseClasses:LinkButton ID="SupplierTitleLabelButton" runat="server" Text="Supplier Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ShipDateLabel" runat="server" Column="ShipDate"><BaseClasses:LinkButton ID="ShipDateLabelButton" runat="server" Text="Ship Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DeliveryDateLabel" runat="server" Column="DeliveryDate"><BaseClasses:LinkButton ID="DeliveryDateLabelButton" runat="server" Text="Delivery Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StockCodeLabel" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabelButton" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InventoryNameLabel" runat="server" Column="InventoryName"><BaseClasses:LinkButton ID="InventoryNameLabelButton" runat="server" Text="Inventory Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QuantityLabel" runat="server" Column="Quantity"><BaseClasses:LinkButton ID="QuantityLabelButton" runat="server" Text="Quantity" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitNameLabel" runat="server" Column="UnitName"><BaseClasses:LinkButton ID="UnitNameLabelButton" runat="server" Text="Unit Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ItemCurrencyLabel" runat="server" Column="ItemCurrency"><BaseClasses:LinkButton ID="ItemCurrencyLabelButton" runat="server" Text="Item Currency" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitPriceLabel" runat="server" Column="UnitPrice"><BaseClasses:LinkButton ID="UnitPriceLabelButton" runat="server" Text="Unit Price" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DiscountRateLabel" runat="server" Column="DiscountRate"><BaseClasses:LinkButton ID="DiscountRateLabelButton" runat="server" Text="Discount Rate" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaxRateLabel" runat="server" Column="TaxRate"><BaseClasses:LinkButton ID="TaxRateLabelButton" runat="server" Text="Tax Rate" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TotalLabel" runat="server" Column="Total"><BaseClasses:LinkButton ID="TotalLabelButton" runat="server" Text="Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PaymentMethodLabel" runat="server" Column="PaymentMethod"><BaseClasses:LinkButton ID="PaymentMethodLabelButton" runat="server" Text="Payment Method" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TermsDescriptionLabel" runat="server" Column="TermsDescription"><BaseClasses:LinkButton ID="TermsDescriptionLabelButton" runat="server" Text="Terms Description" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="PurchaseOrdersTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:PurchaseOrdersTableControlRecordControl ID="PurchaseOrdersTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="OrderNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OrderDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ShipDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DeliveryDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InventoryName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Quantity" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ItemCurrency" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitPrice" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DiscountRate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaxRate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Total" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PaymentMethod" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TermsDescription" runat="server" /></td>
        </tr></Sel:PurchaseOrdersTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:PurchaseOrdersTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
