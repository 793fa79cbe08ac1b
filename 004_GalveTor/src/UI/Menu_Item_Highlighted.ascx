<%@ Control Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.Menu_Item_Highlighted" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menuItemHighlighted" Font-Bold="true" />
