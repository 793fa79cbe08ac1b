<%@ Control Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ThemeButton" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<BaseClasses:LinkButton ID="_Button" runat="server" CssClass="button" />
