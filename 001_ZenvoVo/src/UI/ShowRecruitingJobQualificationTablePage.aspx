<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingJobQualificationTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingJobQualificationTablePage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingJobQualificationTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Job Qualification Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingJobQualificationTablePage:RecruitingJobQualificationTableControl ID="RecruitingJobQualificationTableControl" runat="server" Table="ZenvoVo.Business.RecruitingJobQualificationTable">
<h2><BaseClasses:Literal ID="RecruitingJobQualificationTableTitle" runat="server" Text="Job Qualification" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="RecruitingJobQualificationSearchArea" runat="server"><BaseClasses:TextBox ID="RecruitingJobQualificationSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="RecruitingJobQualificationSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="JobCodeLabel" runat="server" Text="Job Code" /> <BaseClasses:FieldValueFilterControl ID="JobCodeFilter" runat="server" Column="JobCode"><BaseClasses:DropDownList ID="JobCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="DegreeLabel" runat="server" Text="Degree" /> <BaseClasses:FieldValueFilterControl ID="DegreeFilter" runat="server" Column="Degree"><BaseClasses:DropDownList ID="DegreeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="RecruitingJobQualificationNewButton" runat="server" Text="New" RedirectUrl="AddRecruitingJobQualificationPage.aspx" /> <Gt:ThemeButton ID="RecruitingJobQualificationEditButton" runat="server" Text="Edit" RedirectUrl="EditRecruitingJobQualificationPage.aspx?Key={0}" /> <Gt:ThemeButton ID="RecruitingJobQualificationDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="RecruitingJobQualificationExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="JobCodeLabel1" runat="server" Column="JobCode"><BaseClasses:LinkButton ID="JobCodeLabel1Button" runat="server" Text="Job Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="QualificationCodeLabel" runat="server" Column="QualificationCode"><BaseClasses:LinkButton ID="QualificationCodeLabelButton" runat="server" Text="Qualification Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DegreeLabel1" runat="server" Column="Degree"><BaseClasses:LinkButton ID="DegreeLabel1Button" runat="server" Text="Degree" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="RecruitingJobQualificationTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingJobQualificationTablePage:RecruitingJobQualificationTableControlRecordControl ID="RecruitingJobQualificationTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="RecruitingJobQualificationRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="RecruitingJobQualificationRecordRowEditButton" runat="server" AlternateText="Edit" RedirectUrl="EditRecruitingJobQualificationPage.aspx?Key={0}" /><BaseClasses:ImageButton ID="RecruitingJobQualificationRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowRecruitingJobQualificationPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td><td><BaseClasses:FieldValueLiteral ID="QualificationCode" runat="server" Column="QualificationCode" /></td><td><BaseClasses:FieldValueLiteral ID="Degree" runat="server" Column="Degree" /></td></tr></ZvShowRecruitingJobQualificationTablePage:RecruitingJobQualificationTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="RecruitingJobQualificationTotalItems" runat="server"><BaseClasses:Label ID="RecruitingJobQualificationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="RecruitingJobQualificationPagination" runat="server" /></div>
</ZvShowRecruitingJobQualificationTablePage:RecruitingJobQualificationTableControl>
<div class="pageButtons"></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
