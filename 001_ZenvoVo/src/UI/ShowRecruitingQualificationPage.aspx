<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingQualificationPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingQualificationPage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingQualificationPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Qualification</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingQualificationPage:RecruitingQualificationRecordControl ID="RecruitingQualificationRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingQualificationTable">
<h2><BaseClasses:Literal ID="RecruitingQualificationDialogTitle" runat="server" Text="Show Qualification" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="QualificationCodeLabel" runat="server" Text="Qualification Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="QualificationCode" runat="server" Column="QualificationCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="QualificationNameLabel" runat="server" Text="Qualification Name" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="QualificationName" runat="server" Column="QualificationName" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Notes" runat="server" Column="Notes" /></td></tr>
</table>
</ZvShowRecruitingQualificationPage:RecruitingQualificationRecordControl>
<ZvShowRecruitingQualificationPage:ApplicantQualificationTableControl ID="ApplicantQualificationTableControl" runat="server" Table="ZenvoVo.Business.ApplicantQualificationTable" ParentRecordControl="RecruitingQualificationRecordControl">
<h2><BaseClasses:Literal ID="ApplicantQualificationTableTitle" runat="server" Text="Applicant Qualification" /></h2>
<div class="search"></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="IDLabel" runat="server" Text="ID" /> <BaseClasses:FieldValueFilterControl ID="IDFilter" runat="server" Column="ID"><BaseClasses:DropDownList ID="IDFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="DegreeLabel" runat="server" Text="Degree" /> <BaseClasses:FieldValueFilterControl ID="DegreeFilter" runat="server" Column="Degree"><BaseClasses:DropDownList ID="DegreeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"><Gt:ThemeButton ID="ApplicantQualificationNewButton" runat="server" Text="New" RedirectUrl="EditRecruitingQualificationPage.aspx?Key={0}" /> <Gt:ThemeButton ID="ApplicantQualificationEditButton" runat="server" Text="Edit" /> <Gt:ThemeButton ID="ApplicantQualificationDeleteButton" runat="server" Text="Delete" /> <Gt:ThemeButton ID="ApplicantQualificationExportButton" runat="server" Text="Export" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="IDLabel1" runat="server" Column="ID"><BaseClasses:LinkButton ID="IDLabel1Button" runat="server" Text="ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DegreeLabel1" runat="server" Column="Degree"><BaseClasses:LinkButton ID="DegreeLabel1Button" runat="server" Text="Degree" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantQualificationTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowRecruitingQualificationPage:ApplicantQualificationTableControlRecordControl ID="ApplicantQualificationTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantQualificationRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="ApplicantQualificationRecordRowEditButton" runat="server" AlternateText="Edit" /><BaseClasses:ImageButton ID="ApplicantQualificationRecordRowViewButton" runat="server" AlternateText="View" /></td><td><BaseClasses:FieldValueLiteral ID="ID1" runat="server" Column="ID" /></td><td><BaseClasses:FieldValueLiteral ID="Degree" runat="server" Column="Degree" /></td><td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" Column="Explanations" /></td></tr></ZvShowRecruitingQualificationPage:ApplicantQualificationTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantQualificationTotalItems" runat="server"><BaseClasses:Label ID="ApplicantQualificationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="ApplicantQualificationPagination" runat="server" /></div>
</ZvShowRecruitingQualificationPage:ApplicantQualificationTableControl>
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
