<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingCurrentOpeningsDetailTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingCurrentOpeningsDetailTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Current Openings Detail Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingCurrentOpeningsDetailTablePage:RecruitingCurrentOpeningsDetailTableControl ID="RecruitingCurrentOpeningsDetailTableControl" runat="server" Table="ZenvoVo.Business.RecruitingCurrentOpeningsDetailTable">
<h2><BaseClasses:Literal ID="RecruitingCurrentOpeningsDetailTableTitle" runat="server" Text="Current Openings Detail" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingCurrentOpeningsDetailSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingCurrentOpeningsDetailSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingCurrentOpeningsDetailSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="RecruiterCodeLabel" runat="server" Text="Recruiter Code" /> <BaseClasses:FieldValueFilterControl ID="RecruiterCodeFilter" runat="server" Column="RecruiterCode"><BaseClasses:DropDownList ID="RecruiterCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="DepartmentCodeLabel" runat="server" Text="Department Code" /> <BaseClasses:FieldValueFilterControl ID="DepartmentCodeFilter" runat="server" Column="DepartmentCode"><BaseClasses:DropDownList ID="DepartmentCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingCurrentOpeningsDetailNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingCurrentOpeningsDetailPage.aspx" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsDetailEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingCurrentOpeningsDetailPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsDetailDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingCurrentOpeningsDetailExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="IDLabel" runat="server" Column="ID"><BaseClasses:LinkButton ID="IDLabelButton" runat="server" Text="ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="JobCodeLabel" runat="server" Column="JobCode"><BaseClasses:LinkButton ID="JobCodeLabelButton" runat="server" Text="Job Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReferenceLabel" runat="server" Column="Reference"><BaseClasses:LinkButton ID="ReferenceLabelButton" runat="server" Text="Reference" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RecruiterCodeLabel1" runat="server" Column="RecruiterCode"><BaseClasses:LinkButton ID="RecruiterCodeLabel1Button" runat="server" Text="Recruiter Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentCodeLabel1" runat="server" Column="DepartmentCode"><BaseClasses:LinkButton ID="DepartmentCodeLabel1Button" runat="server" Text="Department Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="JobDescriptionLabel" runat="server" Text="Job Description" /></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingCurrentOpeningsDetailTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingCurrentOpeningsDetailTablePage:RecruitingCurrentOpeningsDetailTableControlRecordControl ID="RecruitingCurrentOpeningsDetailTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingCurrentOpeningsDetailRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingCurrentOpeningsDetailRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingCurrentOpeningsDetailPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingCurrentOpeningsDetailRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingCurrentOpeningsDetailPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="ID1" runat="server" Column="ID" /></td><td><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td><td><BaseClasses:FieldValueLiteral ID="Reference" runat="server" Column="Reference" /></td><td><BaseClasses:FieldValueLiteral ID="RecruiterCode" runat="server" Column="RecruiterCode" /></td><td><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" Column="DepartmentCode" /></td><td><BaseClasses:FieldValueLiteral ID="JobDescription" runat="server" Column="JobDescription" /></td></tr></ZvShowRecruitingCurrentOpeningsDetailTablePage:RecruitingCurrentOpeningsDetailTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingCurrentOpeningsDetailTotalItems" runat="server"><BaseClasses:Label ID="RecruitingCurrentOpeningsDetailTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingCurrentOpeningsDetailPagination" runat="server" /></div>
</ZvShowRecruitingCurrentOpeningsDetailTablePage:RecruitingCurrentOpeningsDetailTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
