<%@ Control Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.SignIn_Control" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<table class="dialog">
<tr><td class="fieldLabel">E-mail</td><td class="field"><BaseClasses:TextBox ID="UserName" runat="server" Columns="30" /><BaseClasses:RequiredFieldValidator ID="UserNameRequiredFieldValidator" runat="server" ControlToValidate="UserName" ErrorMessage="Enter your e-mail address." Text="*" Display="Dynamic" /></td></tr>
<tr><td class="fieldLabel">Password</td><td class="field"><BaseClasses:TextBox ID="Password" runat="server" TextMode="Password" Columns="30" /><BaseClasses:RequiredFieldValidator ID="PasswordRequiredFieldValidator" runat="server" ControlToValidate="Password" ErrorMessage="Enter your password." Text="*" Display="Dynamic" /></td></tr>
</table>
<BaseClasses:Label ID="SignInMessage" runat="server" CssClass="error" />
