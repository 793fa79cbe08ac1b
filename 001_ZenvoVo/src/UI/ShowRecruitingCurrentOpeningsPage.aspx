<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingCurrentOpeningsPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingCurrentOpeningsPage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Current Openings</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingCurrentOpeningsPage:RecruitingCurrentOpeningsRecordControl ID="RecruitingCurrentOpeningsRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingCurrentOpeningsTable">
<h2><BaseClasses:Literal ID="RecruitingCurrentOpeningsDialogTitle" runat="server" Text="Show Current Openings" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="IDLabel" runat="server" Text="ID" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="ID1" runat="server" Column="ID" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Date1" runat="server" Column="Date" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="TitleLabel" runat="server" Text="Title" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Title" runat="server" Column="Title" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplantionsLabel" runat="server" Text="Explantions" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Explantions" runat="server" Column="Explantions" /></td></tr>
</table>
</ZvShowRecruitingCurrentOpeningsPage:RecruitingCurrentOpeningsRecordControl>
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
