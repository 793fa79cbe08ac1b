<%@ Control Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.Header" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<div class="pageHeader"><BaseClasses:Image ID="_Logo" runat="server" AlternateText="CyveNia" Visible="false" /><span class="appName">Customers and Maintenance</span></div>
