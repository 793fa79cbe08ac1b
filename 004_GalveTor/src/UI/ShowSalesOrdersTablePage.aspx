<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowSalesOrdersTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowSalesOrdersTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Sales Orders</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:SalesOrdersTableControl ID="SalesOrdersTableControl" runat="server" Table="GalveTor.Business.SalesOrdersView">
    <h2 class="tableTitle"><BaseClasses:Image ID="SalesOrdersTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="SalesOrdersTableTitle" runat="server" Text="Sales Orders" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="SalesOrdersSearchArea" runat="server"><BaseClasses:TextBox ID="SalesOrdersSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="SalesOrdersSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="Status1Label" runat="server" Text="Status" />: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="CustomerTitle1Label" runat="server" Text="Customer Title" />: <BaseClasses:FieldValueFilterControl ID="CustomerTitleFilter" runat="server" Column="CustomerTitle"><BaseClasses:DropDownList ID="CustomerTitleFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="ProductName1Label" runat="server" Text="Product Name" />: <BaseClasses:FieldValueFilterControl ID="ProductNameFilter" runat="server" Column="ProductName"><BaseClasses:DropDownList ID="ProductNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="SalesOrdersExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="SalesOrdersPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="SalesOrdersTotalItems" runat="server"><BaseClasses:Label ID="SalesOrdersTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="OrderNoLabel1" runat="server" Column="OrderNo"><BaseClasses:LinkButton ID="OrderNoLabel1Button" runat="server" Text="Order No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OrderDateLabel" runat="server" Column="OrderDate"><BaseClasses:LinkButton ID="OrderDateLabelButton" runat="server" Text="Order Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalesOfferNoLabel" runat="server" Column="SalesOfferNo"><BaseClasses:LinkButton ID="SalesOfferNoLabelButton" runat="server" Text="Sales Offer No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerCodeLabel" runat="server" Column="CustomerCode"><BaseClasses:LinkButton ID="CustomerCodeLabelButton" runat="server" Text="Customer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerTitleLabel" runat="server" Column="CustomerTitle"><BaseClasses:LinkButton ID="CustomerTitleLabelButton" runat="server" Text="Customer Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalesRepresentativeLabel" runat="server" Column="SalesRepresentative"><BaseClasses:LinkButton ID="SalesRepresentativeLabelButton" runat="server" Text="Sales Representative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerContactLabel" runat="server" Column="CustomerContact"><BaseClasses:LinkButton ID="CustomerContactLabelButton" runat="server" Text="Customer Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ShipDateLabel" runat="server" Column="ShipDate"><BaseClasses:LinkButton ID="ShipDateLabelButton" runat="server" Text="Ship Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CurrencyLabel" runat="server" Column="Currency"><BaseClasses:LinkButton ID="CurrencyLabelButton" runat="server" Text="Currency" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SubTotalLabel" runat="server" Column="SubTotal"><BaseClasses:LinkButton ID="SubTotalLabelButton" runat="server" Text="Sub Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FreightTotalLabel" runat="server" Column="FreightTotal"><BaseClasses:LinkButton ID="FreightTotalLabelButton" runat="server" Text="Freight Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OtherTotalLabel" runat="server" Column="OtherTotal"><BaseClasses:LinkButton ID="OtherTotalLabelButton" runat="server" Text="Other Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="GrandTotalLabel" runat="server" Column="GrandTotal"><BaseClasses:LinkButton ID="GrandTotalLabelButton" runat="server" Text="Grand Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DeliveryDateLabel" runat="server" Column="DeliveryDate"><BaseClasses:LinkButton ID="DeliveryDateLabelButton" runat="server" Text="Delivery Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProductCodeLabel" runat="server" Column="ProductCode"><BaseClasses:LinkButton ID="ProductCodeLabelButton" runat="server" Text="Product Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StockCodeLabel" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabelButton" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProductNameLabel" runat="server" Column="ProductName"><BaseClasses:LinkButton ID="ProductNameLabelButton" runat="server" Text="Product Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QuantityLabel" runat="server" Column="Quantity"><BaseClasses:LinkButton ID="QuantityLabelButton" runat="server" Text="Quantity" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitCodeLabel" runat="server" Column="UnitCode"><BaseClasses:LinkButton ID="UnitCodeLabelButton" runat="server" Text="Unit Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ItemCurrencyLabel" runat="server" Column="ItemCurrency"><BaseClasses:LinkButton ID="ItemCurrencyLabelButton" runat="server" Text="Item Currency" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitPriceLabel" runat="server" Column="UnitPrice"><BaseClasses:LinkButton ID="UnitPriceLabelButton" runat="server" Text="Unit Price" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DiscountRateLabel" runat="server" Column="DiscountRate"><BaseClasses:LinkButton ID="DiscountRateLabelButton" runat="server" Text="Discount Rate" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaxRateLabel" runat="server" Column="TaxRate"><BaseClasses:LinkButton ID="TaxRateLabelButton" runat="server" Text="Tax Rate" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TotalLabel" runat="server" Column="Total"><BaseClasses:LinkButton ID="TotalLabelButton" runat="server" Text="Total" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TermsDescriptionLabel" runat="server" Column="TermsDescription"><BaseClasses:LinkButton ID="TermsDescriptionLabelButton" runat="server" Text="Terms Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PaymentMethodLabel" runat="server" Column="PaymentMethod"><BaseClasses:LinkButton ID="PaymentMethodLabelButton" runat="server" Text="Payment Method" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="SalesOrdersTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SalesOrdersTableControlRecordControl ID="SalesOrdersTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="OrderNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OrderDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SalesOfferNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SalesRepresentative" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ShipDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Currency" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SubTotal" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="FreightTotal" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OtherTotal" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="GrandTotal" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DeliveryDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ProductName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Quantity" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ItemCurrency" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitPrice" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DiscountRate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaxRate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Total" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TermsDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PaymentMethod" runat="server" /></td>
        </tr></Sel:SalesOrdersTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
      <tr><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td>Page total: <BaseClasses:TableControlFieldSumLabel ID="GrandTotalPageTotal" runat="server" Column="GrandTotal" Total="Page" /><br />Grand total: <BaseClasses:TableControlFieldSumLabel ID="GrandTotalGrandTotal" runat="server" Column="GrandTotal" Total="Grand" /></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td><td></td></tr>
    </table>
  </Sel:SalesOrdersTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
