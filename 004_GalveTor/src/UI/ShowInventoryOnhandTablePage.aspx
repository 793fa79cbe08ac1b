<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowInventoryOnhandTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowInventoryOnhandTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Inventory On Hand</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:InventoryOnhandTableControl ID="InventoryOnhandTableControl" runat="server" Table="GalveTor.Business.InventoryOnhandView">
    <h2 class="tableTitle"><BaseClasses:Image ID="InventoryOnhandTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="InventoryOnhandTableTitle" runat="server" Text="Inventory Onhand" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="InventoryOnhandSearchArea" runat="server"><BaseClasses:TextBox ID="InventoryOnhandSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="InventoryOnhandSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="InventoryNameLabel" runat="server" Text="Inventory Name" />: <BaseClasses:FieldValueFilterControl ID="InventoryNameFilter" runat="server" Column="InventoryName"><BaseClasses:DropDownList ID="InventoryNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="WarehouseName1Label" runat="server" Text="Warehouse Name" />: <BaseClasses:FieldValueFilterControl ID="WarehouseNameFilter" runat="server" Column="WarehouseName"><BaseClasses:DropDownList ID="WarehouseNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="Location1Label" runat="server" Text="Location" />: <BaseClasses:FieldValueFilterControl ID="LocationFilter" runat="server" Column="Location"><BaseClasses:DropDownList ID="LocationFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="InventoryOnhandExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="InventoryOnhandPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="InventoryOnhandTotalItems" runat="server"><BaseClasses:Label ID="InventoryOnhandTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="StockCodeLabel1" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabel1Button" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InventoryNameLabel1" runat="server" Column="InventoryName"><BaseClasses:LinkButton ID="InventoryNameLabel1Button" runat="server" Text="Inventory Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarehouseNameLabel" runat="server" Column="WarehouseName"><BaseClasses:LinkButton ID="WarehouseNameLabelButton" runat="server" Text="Warehouse Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LocationLabel" runat="server" Column="Location"><BaseClasses:LinkButton ID="LocationLabelButton" runat="server" Text="Location" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="VariantNoLabel" runat="server" Column="VariantNo"><BaseClasses:LinkButton ID="VariantNoLabelButton" runat="server" Text="Variant No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PackageNameLabel" runat="server" Column="PackageName"><BaseClasses:LinkButton ID="PackageNameLabelButton" runat="server" Text="Package Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OnHandLabel" runat="server" Column="OnHand"><BaseClasses:LinkButton ID="OnHandLabelButton" runat="server" Text="On Hand" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitCodeLabel" runat="server" Column="UnitCode"><BaseClasses:LinkButton ID="UnitCodeLabelButton" runat="server" Text="Unit Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="MinimumLabel" runat="server" Column="Minimum"><BaseClasses:LinkButton ID="MinimumLabelButton" runat="server" Text="Minimum" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="MaximumLabel" runat="server" Column="Maximum"><BaseClasses:LinkButton ID="MaximumLabelButton" runat="server" Text="Maximum" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OrderPointLabel" runat="server" Column="OrderPoint"><BaseClasses:LinkButton ID="OrderPointLabelButton" runat="server" Text="Order Point" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th><th><BaseClasses:FieldSortControl ID="FinishedProductLabel" runat="server" Column="FinishedProduct"><BaseClasses:LinkButton ID="FinishedProductLabelButton" runat="server" Text="Finished Product" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchasedMaterialLabel" runat="server" Column="PurchasedMaterial"><BaseClasses:LinkButton ID="PurchasedMaterialLabelButton" runat="server" Text="Purchased Material" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="InventoryOnhandTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:InventoryOnhandTableControlRecordControl ID="InventoryOnhandTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InventoryName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarehouseName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Location" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="VariantNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PackageName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OnHand" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Minimum" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Maximum" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OrderPoint" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="FinishedProduct" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PurchasedMaterial" runat="server" /></td>
        </tr></Sel:InventoryOnhandTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:InventoryOnhandTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
