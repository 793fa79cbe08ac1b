<%@ Page Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.SignIn" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="SignIn_Control" Src="SignIn_Control.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Sign In</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<a id="StartOfPageContent"></a>
<h2><BaseClasses:Literal ID="DialogTitle" runat="server" Text="Sign In" /></h2>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Zv:SignIn_Control ID="SignInControl" runat="server" />
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /> <Gt:ThemeButton ID="CancelButton" runat="server" Text="Cancel" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
