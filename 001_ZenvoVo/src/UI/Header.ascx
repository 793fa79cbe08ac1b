<%@ Control Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.Header" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<div class="pageHeader"><BaseClasses:Image ID="_Logo" runat="server" AlternateText="Recruiting" Visible="false" /><span class="appName">Recruiting</span>
<span class="signIn"><a href="SignIn.aspx">Sign in</a> | <a href="SignOut.aspx">Sign out</a></span></div>
