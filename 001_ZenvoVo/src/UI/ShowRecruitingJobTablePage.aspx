<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingJobTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingJobTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingJobTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Job Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingJobTablePage:RecruitingJobTableControl ID="RecruitingJobTableControl" runat="server" Table="ZenvoVo.Business.RecruitingJobTable">
<h2><BaseClasses:Literal ID="RecruitingJobTableTitle" runat="server" Text="Job" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingJobSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingJobSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingJobSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="JobNameLabel" runat="server" Text="Job Name" /> <BaseClasses:FieldValueFilterControl ID="JobNameFilter" runat="server" Column="JobName"><BaseClasses:DropDownList ID="JobNameFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="JobTypeCodeLabel" runat="server" Text="Job Type Code" /> <BaseClasses:FieldValueFilterControl ID="JobTypeCodeFilter" runat="server" Column="JobTypeCode"><BaseClasses:DropDownList ID="JobTypeCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingJobNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingJobPage.aspx" /> <Gt:ThemeButton ID="RecruitingJobEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingJobPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingJobDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingJobExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="JobCodeLabel" runat="server" Column="JobCode"><BaseClasses:LinkButton ID="JobCodeLabelButton" runat="server" Text="Job Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="JobNameLabel1" runat="server" Column="JobName"><BaseClasses:LinkButton ID="JobNameLabel1Button" runat="server" Text="Job Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="JobTypeCodeLabel1" runat="server" Column="JobTypeCode"><BaseClasses:LinkButton ID="JobTypeCodeLabel1Button" runat="server" Text="Job Type Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="JobQualificationsLabel" runat="server" Text="Job Qualifications" /></th><th><BaseClasses:Literal ID="JobDescriptionLabel" runat="server" Text="Job Description" /></th><th><BaseClasses:FieldSortControl ID="HoursLabel" runat="server" Column="Hours"><BaseClasses:LinkButton ID="HoursLabelButton" runat="server" Text="Hours" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalaryLabel" runat="server" Column="Salary"><BaseClasses:LinkButton ID="SalaryLabelButton" runat="server" Text="Salary" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingJobTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingJobTablePage:RecruitingJobTableControlRecordControl ID="RecruitingJobTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingJobRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingJobRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingJobPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingJobRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingJobPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td><td><BaseClasses:FieldValueLiteral ID="JobName" runat="server" Column="JobName" /></td><td><BaseClasses:FieldValueLiteral ID="JobTypeCode" runat="server" Column="JobTypeCode" /></td><td><BaseClasses:FieldValueLiteral ID="JobQualifications" runat="server" Column="JobQualifications" /></td><td><BaseClasses:FieldValueLiteral ID="JobDescription" runat="server" Column="JobDescription" /></td><td><BaseClasses:FieldValueLiteral ID="Hours" runat="server" Column="Hours" /></td><td><BaseClasses:FieldValueLiteral ID="Salary" runat="server" Column="Salary" /></td></tr></ZvShowRecruitingJobTablePage:RecruitingJobTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingJobTotalItems" runat="server"><BaseClasses:Label ID="RecruitingJobTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingJobPagination" runat="server" /></div>
</ZvShowRecruitingJobTablePage:RecruitingJobTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
