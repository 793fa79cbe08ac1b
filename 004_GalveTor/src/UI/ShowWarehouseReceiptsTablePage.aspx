<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowWarehouseReceiptsTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Warehouse Receipts</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:WarehouseReceiptsTableControl ID="WarehouseReceiptsTableControl" runat="server" Table="GalveTor.Business.WarehouseReceiptsView">
    <h2 class="tableTitle"><BaseClasses:Image ID="WarehouseReceiptsTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="WarehouseReceiptsTableTitle" runat="server" Text="Warehouse Receipts" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="WarehouseReceiptsSearchArea" runat="server"><BaseClasses:TextBox ID="WarehouseReceiptsSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="WarehouseReceiptsSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="ReceiptNoLabel" runat="server" Text="Receipt No" />: <BaseClasses:FieldValueFilterControl ID="ReceiptNoFilter" runat="server" Column="ReceiptNo"><BaseClasses:DropDownList ID="ReceiptNoFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="Location1Label" runat="server" Text="Location" />: <BaseClasses:FieldValueFilterControl ID="LocationFilter" runat="server" Column="Location"><BaseClasses:DropDownList ID="LocationFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="WaybillNoLabel" runat="server" Text="Waybill No" />: <BaseClasses:FieldValueFilterControl ID="WaybillNoFilter" runat="server" Column="WaybillNo"><BaseClasses:DropDownList ID="WaybillNoFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="InventoryName1Label" runat="server" Text="Inventory Name" />: <BaseClasses:FieldValueFilterControl ID="InventoryNameFilter" runat="server" Column="InventoryName"><BaseClasses:DropDownList ID="InventoryNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Supplier Title: <BaseClasses:FieldValueFilterControl ID="SupplierTitleFilter" runat="server" Column="SupplierTitle"><BaseClasses:DropDownList ID="SupplierTitleFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Customer Title: <BaseClasses:FieldValueFilterControl ID="CustomerTitleFilter" runat="server" Column="CustomerTitle"><BaseClasses:DropDownList ID="CustomerTitleFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="WarehouseReceiptsExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="WarehouseReceiptsPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="WarehouseReceiptsTotalItems" runat="server"><BaseClasses:Label ID="WarehouseReceiptsTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="ReceiptNoLabel1" runat="server" Column="ReceiptNo"><BaseClasses:LinkButton ID="ReceiptNoLabel1Button" runat="server" Text="Receipt No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WaybillNoLabel1" runat="server" Column="WaybillNo"><BaseClasses:LinkButton ID="WaybillNoLabel1Button" runat="server" Text="Waybill No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TransactionTypeLabel" runat="server" Column="TransactionType"><BaseClasses:LinkButton ID="TransactionTypeLabelButton" runat="server" Text="Transaction Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReceiptDateLabel" runat="server" Column="ReceiptDate"><BaseClasses:LinkButton ID="ReceiptDateLabelButton" runat="server" Text="Receipt Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LotNoLabel" runat="server" Column="LotNo"><BaseClasses:LinkButton ID="LotNoLabelButton" runat="server" Text="Lot No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StockCodeLabel" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabelButton" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InventoryNameLabel" runat="server" Column="InventoryName"><BaseClasses:LinkButton ID="InventoryNameLabelButton" runat="server" Text="Inventory Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PackageNameLabel" runat="server" Column="PackageName"><BaseClasses:LinkButton ID="PackageNameLabelButton" runat="server" Text="Package Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QuantityLabel" runat="server" Column="Quantity"><BaseClasses:LinkButton ID="QuantityLabelButton" runat="server" Text="Quantity" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitNameLabel" runat="server" Column="UnitName"><BaseClasses:LinkButton ID="UnitNameLabelButton" runat="server" Text="Unit Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarehouseNameLabel" runat="server" Column="WarehouseName"><BaseClasses:LinkButton ID="WarehouseNameLabelButton" runat="server" Text="Warehouse Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LocationLabel" runat="server" Column="Location"><BaseClasses:LinkButton ID="LocationLabelButton" runat="server" Text="Location" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeNameLabel" runat="server" Column="TypeName"><BaseClasses:LinkButton ID="TypeNameLabelButton" runat="server" Text="Type Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierTitleLabel" runat="server" Column="SupplierTitle"><BaseClasses:LinkButton ID="SupplierTitleLabelButton" runat="server" Text="Supplier Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerTitleLabel" runat="server" Column="CustomerTitle"><BaseClasses:LinkButton ID="CustomerTitleLabelButton" runat="server" Text="Customer Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReceiptDescriptionLabel" runat="server" Column="ReceiptDescription"><BaseClasses:LinkButton ID="ReceiptDescriptionLabelButton" runat="server" Text="Receipt Description" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="WarehouseReceiptsTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:WarehouseReceiptsTableControlRecordControl ID="WarehouseReceiptsTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="ReceiptNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WaybillNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TransactionType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ReceiptDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="LotNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InventoryName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PackageName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Quantity" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarehouseName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Location" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TypeName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ReceiptDescription" runat="server" /></td>
        </tr></Sel:WarehouseReceiptsTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:WarehouseReceiptsTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
