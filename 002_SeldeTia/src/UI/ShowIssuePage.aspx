<%@ Page Language="C#" AutoEventWireup="false" Inherits="SeldeTia.UI.ShowIssuePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTorUI" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="SeldeTiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="SeldeTia" Namespace="SeldeTia.UI.Controls.ShowIssuePage" Assembly="SeldeTia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Issue</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<SeldeTia:IssueRecordControl ID="IssueRecordControl" runat="server" Table="SeldeTia.Business.IssueTable">
<h3><BaseClasses:Image ID="IssueDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="IssueDialogTitle" runat="server" Text="Issue" /></h3>
<table class="record">
<tr><th><BaseClasses:Literal ID="IssueIDLabel" runat="server" Text="Issue" /></th><td><BaseClasses:FieldValueLiteral ID="IssueID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="IssueTitleLabel" runat="server" Text="Issue Title" /></th><td><BaseClasses:FieldValueLiteral ID="IssueTitle" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="IssueDateLabel" runat="server" Text="Issue Date" /></th><td><BaseClasses:FieldValueLiteral ID="IssueDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ProblemLabel" runat="server" Text="Problem" /></th><td><BaseClasses:FieldValueTextBox ID="Problem" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ProblemRequiredFieldValidator" runat="server" ControlToValidate="Problem" ErrorMessage="Problem is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ProblemTextBoxMaxLengthValidator" runat="server" ControlToValidate="Problem" ErrorMessage="Problem is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ProblemFieldValueValidator" runat="server" ControlToValidate="Problem" ErrorMessage="Problem is not a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ProblemRecordControlCustomValidator" runat="server" ControlToValidate="Problem" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ProblemCustomValidator" runat="server" ControlToValidate="Problem" Display="Dynamic" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerContactLabel" runat="server" Text="Customer Contact" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SupportRepresentativeLabel" runat="server" Text="Support Representative" /></th><td><BaseClasses:FieldValueLiteral ID="SupportRepresentative" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ProductCodeLabel" runat="server" Text="Product Code" /></th><td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SerialNoLabel" runat="server" Text="Serial No" /></th><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ProjectDocNoLabel" runat="server" Text="Project Doc No" /></th><td><BaseClasses:FieldValueLiteral ID="ProjectDocNo" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ResolutionLabel" runat="server" Text="Resolution" /></th><td><BaseClasses:FieldValueTextBox ID="Resolution" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ResolutionRequiredFieldValidator" runat="server" ControlToValidate="Resolution" ErrorMessage="Resolution is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ResolutionTextBoxMaxLengthValidator" runat="server" ControlToValidate="Resolution" ErrorMessage="Resolution is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ResolutionFieldValueValidator" runat="server" ControlToValidate="Resolution" ErrorMessage="Resolution is not a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ResolutionRecordControlCustomValidator" runat="server" ControlToValidate="Resolution" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ResolutionCustomValidator" runat="server" ControlToValidate="Resolution" Display="Dynamic" /></td></tr>
<tr><th><BaseClasses:Literal ID="CloseDateLabel" runat="server" Text="Close Date" /></th><td><BaseClasses:FieldValueLiteral ID="CloseDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SatisfactionLabel" runat="server" Text="Satisfaction" /></th><td><BaseClasses:FieldValueLiteral ID="Satisfaction" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SeverityLabel" runat="server" Text="Severity" /></th><td><BaseClasses:FieldValueLiteral ID="Severity" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="StatusLabel" runat="server" Text="Status" /></th><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td></tr>
</table>
<SeldeTia:IssueActionTableControl ID="IssueActionTableControl" runat="server" Table="SeldeTia.Business.IssueActionTable" PageSize="5">
<div class="toolbar"><h4><BaseClasses:Image ID="IssueActionTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="IssueActionTableTitle" runat="server" Text="Issue Action" /></h4>
<span>Items: <BaseClasses:PagingControl ID="IssueActionTotalItems" runat="server"><BaseClasses:Label ID="IssueActionTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span>
<GalveTor:ThemeButton ID="IssueActionNewButton" runat="server" Text="New" RedirectUrl="EditIssuePage.aspx?Key={0}" />
<BaseClasses:PagingControl ID="IssueActionFirstPage" runat="server"><BaseClasses:LinkButton ID="IssueActionFirstPageButton" runat="server" Text="|&lt;" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="IssueActionPreviousPage" runat="server"><BaseClasses:LinkButton ID="IssueActionPreviousPageButton" runat="server" Text="&lt;" /></BaseClasses:PagingControl>
Page <BaseClasses:PagingControl ID="IssueActionCurrentPage" runat="server"><BaseClasses:Label ID="IssueActionCurrentPageLabel" runat="server" /></BaseClasses:PagingControl>
of <BaseClasses:PagingControl ID="IssueActionTotalPages" runat="server"><BaseClasses:Label ID="IssueActionTotalPagesLabel" runat="server" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="IssueActionNextPage" runat="server"><BaseClasses:LinkButton ID="IssueActionNextPageButton" runat="server" Text="&gt;" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="IssueActionLastPage" runat="server"><BaseClasses:LinkButton ID="IssueActionLastPageButton" runat="server" Text="&gt;|" /></BaseClasses:PagingControl></div>
<table class="list">
<tr><th><BaseClasses:FieldSortControl ID="ActionDateLabel1" runat="server"><BaseClasses:LinkButton ID="ActionDateLabel1Button" runat="server" Text="Action Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ActionDescriptionLabel" runat="server" Text="Action Description" /></th></tr>
<BaseClasses:RecordRepeater ID="IssueActionTableControlRecordRepeater0" runat="server"><ItemTemplate>
<SeldeTia:IssueActionTableControlRecordControl ID="IssueActionTableControlRecordControlRow" runat="server"><tr><td><BaseClasses:FieldValueTextBox ID="ActionDate" runat="server" Columns="30" /> <BaseClasses:RequiredFieldValidator ID="ActionDateRequiredFieldValidator" runat="server" ControlToValidate="ActionDate" ErrorMessage="Action Date is required." Text="*" Display="Dynamic" /> <BaseClasses:TextBoxMaxLengthValidator ID="ActionDateTextBoxMaxLengthValidator" runat="server" ControlToValidate="ActionDate" ErrorMessage="Action Date is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ActionDateFieldValueValidator" runat="server" ControlToValidate="ActionDate" ErrorMessage="Action Date is not a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ActionDateRecordControlCustomValidator" runat="server" ControlToValidate="ActionDate" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ActionDateCustomValidator" runat="server" ControlToValidate="ActionDate" Display="Dynamic" /> <GalveTorUI:FvDsHyperLink ID="ActionDateFvDsHyperLink" runat="server" /></td><td><BaseClasses:FieldValueTextBox ID="ActionDescription" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ActionDescriptionRequiredFieldValidator" runat="server" ControlToValidate="ActionDescription" ErrorMessage="Action Description is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ActionDescriptionTextBoxMaxLengthValidator" runat="server" ControlToValidate="ActionDescription" ErrorMessage="Action Description is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ActionDescriptionFieldValueValidator" runat="server" ControlToValidate="ActionDescription" ErrorMessage="Action Description is not a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ActionDescriptionRecordControlCustomValidator" runat="server" ControlToValidate="ActionDescription" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ActionDescriptionCustomValidator" runat="server" ControlToValidate="ActionDescription" Display="Dynamic" /></td></tr></SeldeTia:IssueActionTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</SeldeTia:IssueActionTableControl>
</SeldeTia:IssueRecordControl>
<div class="buttons"><GalveTor:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<div><SeldeTiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
