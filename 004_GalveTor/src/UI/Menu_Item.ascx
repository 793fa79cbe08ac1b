<%@ Control Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.Menu_Item" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menuItem" />
