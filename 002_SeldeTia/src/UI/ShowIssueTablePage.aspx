<%@ Page Language="C#" AutoEventWireup="false" Inherits="SeldeTia.UI.ShowIssueTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="GalveTor" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="SeldeTiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="SeldeTia" Namespace="SeldeTia.UI.Controls.ShowIssueTablePage" Assembly="SeldeTia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Issues</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<SeldeTia:IssueTableControl ID="IssueTableControl" runat="server" Table="SeldeTia.Business.IssueTable">
<div class="toolbar"><h3><BaseClasses:Image ID="IssueTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="IssueTableTitle" runat="server" Text="Issue" /></h3>
<span>Items: <BaseClasses:PagingControl ID="IssueTotalItems" runat="server"><BaseClasses:Label ID="IssueTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span>
<BaseClasses:SearchTextControl ID="IssueSearchArea" runat="server"><BaseClasses:TextBox ID="IssueSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
<GalveTor:ThemeButton ID="IssueSearchButton" runat="server" Text="Search" />
<BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code:" />
<BaseClasses:FieldValueFilterControl ID="CustomerCodeFilter" runat="server"><BaseClasses:DropDownList ID="CustomerCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:Literal ID="ProductCodeLabel" runat="server" Text="Product Code:" />
<BaseClasses:FieldValueFilterControl ID="ProductCodeFilter" runat="server"><BaseClasses:DropDownList ID="ProductCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
Severity: <BaseClasses:FieldValueFilterControl ID="Severity1Filter" runat="server"><BaseClasses:DropDownList ID="Severity1FilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
Status: <BaseClasses:FieldValueFilterControl ID="Status1Filter" runat="server"><BaseClasses:DropDownList ID="Status1FilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<GalveTor:ThemeButton ID="IssueNewButton" runat="server" Text="New" RedirectUrl="AddIssuePage.aspx" />
<GalveTor:ThemeButton ID="IssueEditButton" runat="server" Text="Edit" RedirectUrl="EditIssuePage.aspx?Key={0}" />
<GalveTor:ThemeButton ID="IssueDeleteButton" runat="server" Text="Delete" />
<GalveTor:ThemeButton ID="IssueExportButton" runat="server" Text="Export" />
<GalveTor:Pagination ID="IssuePagination" runat="server" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="IssueIDLabel" runat="server"><BaseClasses:LinkButton ID="IssueIDLabelButton" runat="server" Text="Issue" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerCodeLabel1" runat="server"><BaseClasses:LinkButton ID="CustomerCodeLabel1Button" runat="server" Text="Customer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="IssueTitleLabel" runat="server"><BaseClasses:LinkButton ID="IssueTitleLabelButton" runat="server" Text="Issue Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="IssueDateLabel" runat="server"><BaseClasses:LinkButton ID="IssueDateLabelButton" runat="server" Text="Issue Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ProblemLabel" runat="server" Text="Problem" /></th><th><BaseClasses:FieldSortControl ID="CustomerContactLabel" runat="server"><BaseClasses:LinkButton ID="CustomerContactLabelButton" runat="server" Text="Customer Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupportRepresentativeLabel" runat="server"><BaseClasses:LinkButton ID="SupportRepresentativeLabelButton" runat="server" Text="Support Representative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProductCodeLabel1" runat="server"><BaseClasses:LinkButton ID="ProductCodeLabel1Button" runat="server" Text="Product Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SerialNoLabel" runat="server"><BaseClasses:LinkButton ID="SerialNoLabelButton" runat="server" Text="Serial No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProjectDocNoLabel" runat="server"><BaseClasses:LinkButton ID="ProjectDocNoLabelButton" runat="server" Text="Project Doc No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ResolutionLabel" runat="server" Text="Resolution" /></th><th><BaseClasses:FieldSortControl ID="CloseDateLabel" runat="server"><BaseClasses:LinkButton ID="CloseDateLabelButton" runat="server" Text="Close Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SatisfactionLabel" runat="server"><BaseClasses:LinkButton ID="SatisfactionLabelButton" runat="server" Text="Satisfaction" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SeverityLabel" runat="server"><BaseClasses:LinkButton ID="SeverityLabelButton" runat="server" Text="Severity" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="IssueTableControlRecordRepeater0" runat="server"><ItemTemplate>
<SeldeTia:IssueTableControlRecordControl ID="IssueTableControlRecordControlRow" runat="server"><tr>
<td><BaseClasses:ImageButton ID="IssueRecordRowEditButton" runat="server" RedirectUrl="EditIssuePage.aspx?Key={0}" AlternateText="Edit" /> <BaseClasses:ImageButton ID="IssueRecordRowViewButton" runat="server" RedirectUrl="ShowIssuePage.aspx?Key={0}" AlternateText="View" /> <BaseClasses:TableControlRadioButton ID="IssueRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="IssueID" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="IssueTitle" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="IssueDate" runat="server" /></td><td><BaseClasses:FieldValueTextBox ID="Problem" runat="server" TextMode="MultiLine" Rows="2" Columns="30" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="SupportRepresentative" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ProjectDocNo" runat="server" /></td><td><BaseClasses:FieldValueTextBox ID="Resolution" runat="server" TextMode="MultiLine" Rows="2" Columns="30" /></td><td><BaseClasses:FieldValueLiteral ID="CloseDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Satisfaction" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Severity" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
</tr></SeldeTia:IssueTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</SeldeTia:IssueTableControl>
<div><SeldeTiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
