<%@ Control Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.Header" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<div class="pageHeader"><BaseClasses:Image ID="_Logo" runat="server" AlternateText="GalveTor" Visible="false" /><span class="appName">GalveTor</span></div>
