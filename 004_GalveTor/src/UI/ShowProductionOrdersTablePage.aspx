<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowProductionOrdersTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowProductionOrdersTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Production Orders</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:ProductionOrdersTableControl ID="ProductionOrdersTableControl" runat="server" Table="GalveTor.Business.ProductionOrdersView">
    <h2 class="tableTitle"><BaseClasses:Image ID="ProductionOrdersTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="ProductionOrdersTableTitle" runat="server" Text="Production Orders" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="ProductionOrdersSearchArea" runat="server"><BaseClasses:TextBox ID="ProductionOrdersSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="ProductionOrdersSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="InventoryName1Label" runat="server" Text="Inventory Name" />: <BaseClasses:FieldValueFilterControl ID="InventoryNameFilter" runat="server" Column="InventoryName"><BaseClasses:DropDownList ID="InventoryNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="Status1Label" runat="server" Text="Status" />: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="ProductionOrdersExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="ProductionOrdersPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="ProductionOrdersTotalItems" runat="server"><BaseClasses:Label ID="ProductionOrdersTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="WorkOrderNoLabel1" runat="server" Column="WorkOrderNo"><BaseClasses:LinkButton ID="WorkOrderNoLabel1Button" runat="server" Text="Work Order No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StockCodeLabel" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabelButton" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InventoryNameLabel" runat="server" Column="InventoryName"><BaseClasses:LinkButton ID="InventoryNameLabelButton" runat="server" Text="Inventory Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartCodeLabel" runat="server" Column="PartCode"><BaseClasses:LinkButton ID="PartCodeLabelButton" runat="server" Text="Part Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QuantityLabel" runat="server" Column="Quantity"><BaseClasses:LinkButton ID="QuantityLabelButton" runat="server" Text="Quantity" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitNameLabel" runat="server" Column="UnitName"><BaseClasses:LinkButton ID="UnitNameLabelButton" runat="server" Text="Unit Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RoutingCodeLabel" runat="server" Column="RoutingCode"><BaseClasses:LinkButton ID="RoutingCodeLabelButton" runat="server" Text="Routing Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RoutingDescriptionLabel" runat="server" Column="RoutingDescription"><BaseClasses:LinkButton ID="RoutingDescriptionLabelButton" runat="server" Text="Routing Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LotNoLabel" runat="server" Column="LotNo"><BaseClasses:LinkButton ID="LotNoLabelButton" runat="server" Text="Lot No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentNameLabel" runat="server" Column="DepartmentName"><BaseClasses:LinkButton ID="DepartmentNameLabelButton" runat="server" Text="Department Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server" Column="Priority"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ScheduledDateLabel" runat="server" Column="ScheduledDate"><BaseClasses:LinkButton ID="ScheduledDateLabelButton" runat="server" Text="Scheduled Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StartDateLabel" runat="server" Column="StartDate"><BaseClasses:LinkButton ID="StartDateLabelButton" runat="server" Text="Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="ProductionOrdersTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:ProductionOrdersTableControlRecordControl ID="ProductionOrdersTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="WorkOrderNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InventoryName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Quantity" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="UnitName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RoutingCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RoutingDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="LotNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DepartmentName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ScheduledDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
        </tr></Sel:ProductionOrdersTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:ProductionOrdersTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
