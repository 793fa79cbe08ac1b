<%@ Control Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.Menu" %>
<%@ Register TagPrefix="GalveTor" TagName="Menu_Item" Src="~/004_GalveTor/src/UI/Menu_Item.ascx" %>
<%@ Register TagPrefix="GalveTor" TagName="Menu_Item_Highlighted" Src="~/004_GalveTor/src/UI/Menu_Item_Highlighted.ascx" %>
<div class="menu">
<GalveTor:Menu_Item ID="_Menu1MenuItem" runat="server" Text="Customers" RedirectUrl="ShowCustomerTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu1MenuItemHilited" runat="server" Text="Customers" RedirectUrl="ShowCustomerTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu2MenuItem" runat="server" Text="Equipment" RedirectUrl="ShowEquipmentTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu2MenuItemHilited" runat="server" Text="Equipment" RedirectUrl="ShowEquipmentTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu3MenuItem" runat="server" Text="Maintenance Requests" RedirectUrl="ShowMaintenanceMandatoryRequestTablePage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu3MenuItemHilited" runat="server" Text="Maintenance Requests" RedirectUrl="ShowMaintenanceMandatoryRequestTablePage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu4MenuItem" runat="server" Text="New Customer" RedirectUrl="AddCustomerPage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu4MenuItemHilited" runat="server" Text="New Customer" RedirectUrl="AddCustomerPage.aspx" Visible="false" /> |
<GalveTor:Menu_Item ID="_Menu5MenuItem" runat="server" Text="New Maintenance Request" RedirectUrl="AddMaintenanceMandatoryRequestPage.aspx" /><GalveTor:Menu_Item_Highlighted ID="_Menu5MenuItemHilited" runat="server" Text="New Maintenance Request" RedirectUrl="AddMaintenanceMandatoryRequestPage.aspx" Visible="false" />
</div>
