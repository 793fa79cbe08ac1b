<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingCurrentOpeningsTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingCurrentOpeningsTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Current Openings Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingCurrentOpeningsTablePage:RecruitingCurrentOpeningsTableControl ID="RecruitingCurrentOpeningsTableControl" runat="server" Table="ZenvoVo.Business.RecruitingCurrentOpeningsTable">
<h2><BaseClasses:Literal ID="RecruitingCurrentOpeningsTableTitle" runat="server" Text="Current Openings" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingCurrentOpeningsSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingCurrentOpeningsSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingCurrentOpeningsSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /> <BaseClasses:DateFieldValueFilterControl ID="DateFilter" runat="server" Column="Date"><BaseClasses:TextBox ID="DateFilterTextBox" runat="server" Columns="12" /></BaseClasses:DateFieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="TitleLabel" runat="server" Text="Title" /> <BaseClasses:FieldValueFilterControl ID="TitleFilter" runat="server" Column="Title"><BaseClasses:DropDownList ID="TitleFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <Gt:ThemeButton ID="RecruitingCurrentOpeningsFilterButton" runat="server" Text="Filter" /></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingCurrentOpeningsNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingCurrentOpeningsPage.aspx" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingCurrentOpeningsPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="IDLabel" runat="server" Column="ID"><BaseClasses:LinkButton ID="IDLabelButton" runat="server" Text="ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DateLabel1" runat="server" Column="Date"><BaseClasses:LinkButton ID="DateLabel1Button" runat="server" Text="Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TitleLabel1" runat="server" Column="Title"><BaseClasses:LinkButton ID="TitleLabel1Button" runat="server" Text="Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplantionsLabel" runat="server" Text="Explantions" /></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingCurrentOpeningsTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingCurrentOpeningsTablePage:RecruitingCurrentOpeningsTableControlRecordControl ID="RecruitingCurrentOpeningsTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingCurrentOpeningsRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingCurrentOpeningsRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingCurrentOpeningsPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingCurrentOpeningsRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingCurrentOpeningsPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="ID1" runat="server" Column="ID" /></td><td><BaseClasses:FieldValueLiteral ID="Date1" runat="server" Column="Date" /></td><td><BaseClasses:FieldValueLiteral ID="Title" runat="server" Column="Title" /></td><td><BaseClasses:FieldValueLiteral ID="Explantions" runat="server" Column="Explantions" /></td></tr></ZvShowRecruitingCurrentOpeningsTablePage:RecruitingCurrentOpeningsTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingCurrentOpeningsTotalItems" runat="server"><BaseClasses:Label ID="RecruitingCurrentOpeningsTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingCurrentOpeningsPagination" runat="server" /></div>
</ZvShowRecruitingCurrentOpeningsTablePage:RecruitingCurrentOpeningsTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
