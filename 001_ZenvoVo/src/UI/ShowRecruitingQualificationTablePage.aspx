<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingQualificationTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingQualificationTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingQualificationTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Qualification Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingQualificationTablePage:RecruitingQualificationTableControl ID="RecruitingQualificationTableControl" runat="server" Table="ZenvoVo.Business.RecruitingQualificationTable">
<h2><BaseClasses:Literal ID="RecruitingQualificationTableTitle" runat="server" Text="Qualification" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingQualificationSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingQualificationSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingQualificationSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="QualificationCodeLabel" runat="server" Text="Qualification Code" /> <BaseClasses:FieldValueFilterControl ID="QualificationCodeFilter" runat="server" Column="QualificationCode"><BaseClasses:DropDownList ID="QualificationCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="QualificationNameLabel" runat="server" Text="Qualification Name" /> <BaseClasses:FieldValueFilterControl ID="QualificationNameFilter" runat="server" Column="QualificationName"><BaseClasses:DropDownList ID="QualificationNameFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingQualificationNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingQualificationPage.aspx" /> <Gt:ThemeButton ID="RecruitingQualificationEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingQualificationPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingQualificationDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingQualificationExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="QualificationCodeLabel1" runat="server" Column="QualificationCode"><BaseClasses:LinkButton ID="QualificationCodeLabel1Button" runat="server" Text="Qualification Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QualificationNameLabel1" runat="server" Column="QualificationName"><BaseClasses:LinkButton ID="QualificationNameLabel1Button" runat="server" Text="Qualification Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingQualificationTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingQualificationTablePage:RecruitingQualificationTableControlRecordControl ID="RecruitingQualificationTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingQualificationRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingQualificationRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingQualificationPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingQualificationRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingQualificationPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="QualificationCode" runat="server" Column="QualificationCode" /></td><td><BaseClasses:FieldValueLiteral ID="QualificationName" runat="server" Column="QualificationName" /></td><td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" Column="Notes" /></td></tr></ZvShowRecruitingQualificationTablePage:RecruitingQualificationTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingQualificationTotalItems" runat="server"><BaseClasses:Label ID="RecruitingQualificationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingQualificationPagination" runat="server" /></div>
</ZvShowRecruitingQualificationTablePage:RecruitingQualificationTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
