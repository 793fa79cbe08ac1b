<%@ Control Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.Menu" %>
<%@ Register TagPrefix="GalveTor" TagName="Menu_Item" Src="Menu_Item.ascx" %>
<%@ Register TagPrefix="GalveTor" TagName="Menu_Item_Highlighted" Src="Menu_Item_Highlighted.ascx" %>
<div class="menu">
<GalveTor:Menu_Item ID="_Menu3MenuItem" runat="server" Text="Inventory On Hand" RedirectUrl="ShowInventoryOnhandTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu3MenuItemHilited" runat="server" Text="Inventory On Hand" RedirectUrl="ShowInventoryOnhandTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu6MenuItem" runat="server" Text="Production Orders" RedirectUrl="ShowProductionOrdersTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu6MenuItemHilited" runat="server" Text="Production Orders" RedirectUrl="ShowProductionOrdersTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu8MenuItem" runat="server" Text="Purchase Orders" RedirectUrl="ShowPurchaseOrdersTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu8MenuItemHilited" runat="server" Text="Purchase Orders" RedirectUrl="ShowPurchaseOrdersTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu9MenuItem" runat="server" Text="Quality Inspections" RedirectUrl="ShowQualityInspectionsTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu9MenuItemHilited" runat="server" Text="Quality Inspections" RedirectUrl="ShowQualityInspectionsTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu10MenuItem" runat="server" Text="Quality Returns" RedirectUrl="ShowQualityReturnsTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu10MenuItemHilited" runat="server" Text="Quality Returns" RedirectUrl="ShowQualityReturnsTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu11MenuItem" runat="server" Text="Sales Orders" RedirectUrl="ShowSalesOrdersTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu11MenuItemHilited" runat="server" Text="Sales Orders" RedirectUrl="ShowSalesOrdersTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu12MenuItem" runat="server" Text="Training Events" RedirectUrl="ShowTrainingEventsTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu12MenuItemHilited" runat="server" Text="Training Events" RedirectUrl="ShowTrainingEventsTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu13MenuItem" runat="server" Text="Warehouse Receipts" RedirectUrl="ShowWarehouseReceiptsTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu13MenuItemHilited" runat="server" Text="Warehouse Receipts" RedirectUrl="ShowWarehouseReceiptsTablePage.aspx" Visible="false" />
<br />
<a href="ShowCustomerTablePage.aspx">Customers</a> |
<a href="ShowSupplierTablePage.aspx">Suppliers</a> |
<a href="ShowCustomerTaskTablePage.aspx">Customer Tasks</a> |
<a href="ShowSupplierTaskTablePage.aspx">Supplier Tasks</a> |
<a href="ShowEmployeeTablePage.aspx">Employees</a> |
<a href="ShowEquipmentTablePage.aspx">Equipment</a> |
<a href="ShowProductTablePage.aspx">Products</a> |
<a href="ShowCorrectiveActionTablePage.aspx">Corrective Actions</a>
</div>
