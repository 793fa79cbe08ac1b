<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingRecruiterTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingRecruiterTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingRecruiterTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Recruiter Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingRecruiterTablePage:RecruitingRecruiterTableControl ID="RecruitingRecruiterTableControl" runat="server" Table="ZenvoVo.Business.RecruitingRecruiterTable">
<h2><BaseClasses:Literal ID="RecruitingRecruiterTableTitle" runat="server" Text="Recruiter" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingRecruiterSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingRecruiterSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingRecruiterSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="RecruiterCodeLabel" runat="server" Text="Recruiter Code" /> <BaseClasses:FieldValueFilterControl ID="RecruiterCodeFilter" runat="server" Column="RecruiterCode"><BaseClasses:DropDownList ID="RecruiterCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="RecruiterNameLabel" runat="server" Text="Recruiter Name" /> <BaseClasses:FieldValueFilterControl ID="RecruiterNameFilter" runat="server" Column="RecruiterName"><BaseClasses:DropDownList ID="RecruiterNameFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingRecruiterNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingRecruiterPage.aspx" /> <Gt:ThemeButton ID="RecruitingRecruiterEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingRecruiterPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingRecruiterDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingRecruiterExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="RecruiterCodeLabel1" runat="server" Column="RecruiterCode"><BaseClasses:LinkButton ID="RecruiterCodeLabel1Button" runat="server" Text="Recruiter Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RecruiterNameLabel1" runat="server" Column="RecruiterName"><BaseClasses:LinkButton ID="RecruiterNameLabel1Button" runat="server" Text="Recruiter Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingRecruiterTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingRecruiterTablePage:RecruitingRecruiterTableControlRecordControl ID="RecruitingRecruiterTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingRecruiterRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingRecruiterRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingRecruiterPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingRecruiterRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingRecruiterPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="RecruiterCode" runat="server" Column="RecruiterCode" /></td><td><BaseClasses:FieldValueLiteral ID="RecruiterName" runat="server" Column="RecruiterName" /></td><td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" Column="Notes" /></td></tr></ZvShowRecruitingRecruiterTablePage:RecruitingRecruiterTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingRecruiterTotalItems" runat="server"><BaseClasses:Label ID="RecruitingRecruiterTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingRecruiterPagination" runat="server" /></div>
</ZvShowRecruitingRecruiterTablePage:RecruitingRecruiterTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
