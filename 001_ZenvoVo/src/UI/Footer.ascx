<%@ Control Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.Footer" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<div class="pageFooter"><BaseClasses:Literal ID="_Copyright" runat="server" Text="Recruiting" /></div>
