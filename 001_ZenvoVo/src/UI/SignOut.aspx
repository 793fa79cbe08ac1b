<%@ Page Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.SignOut" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Sign Out</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<a id="StartOfPageContent"></a>
<h2><BaseClasses:Literal ID="DialogTitle" runat="server" Text="Sign Out" /></h2>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<BaseClasses:Label ID="SignOutMessage" runat="server" Text="You have signed out." />
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
