<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowCorrectiveActionTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowCorrectiveActionTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Corrective Action List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:CorrectiveActionTableControl ID="CorrectiveActionTableControl" runat="server" Table="GalveTor.Business.CorrectiveActionTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="CorrectiveActionTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="CorrectiveActionTableTitle" runat="server" Text="Corrective Action" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="CorrectiveActionSearchArea" runat="server"><BaseClasses:TextBox ID="CorrectiveActionSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="CorrectiveActionSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" />: <BaseClasses:FieldValueFilterControl ID="CategoryIDFilter" runat="server" Column="CategoryID"><BaseClasses:DropDownList ID="CategoryIDFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Action Type: <BaseClasses:FieldValueFilterControl ID="ActionTypeFilter" runat="server" Column="ActionType"><BaseClasses:DropDownList ID="ActionTypeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Type: <BaseClasses:FieldValueFilterControl ID="TypeFilter" runat="server" Column="Type"><BaseClasses:DropDownList ID="TypeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Status: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="CorrectiveActionExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="CorrectiveActionPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="CorrectiveActionTotalItems" runat="server"><BaseClasses:Label ID="CorrectiveActionTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="CARNoLabel" runat="server" Column="CARNo"><BaseClasses:LinkButton ID="CARNoLabelButton" runat="server" Text="CAR No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CategoryIDLabel1" runat="server" Column="CategoryID"><BaseClasses:LinkButton ID="CategoryIDLabel1Button" runat="server" Text="Category ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ActionTypeLabel" runat="server" Column="ActionType"><BaseClasses:LinkButton ID="ActionTypeLabelButton" runat="server" Text="Action Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeLabel" runat="server" Column="Type"><BaseClasses:LinkButton ID="TypeLabelButton" runat="server" Text="Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SubjectOfCARLabel" runat="server" Column="SubjectOfCAR"><BaseClasses:LinkButton ID="SubjectOfCARLabelButton" runat="server" Text="Subject Of CAR" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server" Column="Priority"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ActivatingDateLabel" runat="server" Column="ActivatingDate"><BaseClasses:LinkButton ID="ActivatingDateLabelButton" runat="server" Text="Activating Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResponseRequiredDateLabel" runat="server" Column="ResponseRequiredDate"><BaseClasses:LinkButton ID="ResponseRequiredDateLabelButton" runat="server" Text="Response Required Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartNoLabel1" runat="server" Column="PartNo"><BaseClasses:LinkButton ID="PartNoLabel1Button" runat="server" Text="Part No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OriginatorLabel" runat="server" Column="Originator"><BaseClasses:LinkButton ID="OriginatorLabelButton" runat="server" Text="Originator" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OriginatorsCompanyLabel" runat="server" Column="OriginatorsCompany"><BaseClasses:LinkButton ID="OriginatorsCompanyLabelButton" runat="server" Text="Originators Company" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="AssignedToLabel" runat="server" Column="AssignedTo"><BaseClasses:LinkButton ID="AssignedToLabelButton" runat="server" Text="Assigned To" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RecipientNameLabel" runat="server" Column="RecipientName"><BaseClasses:LinkButton ID="RecipientNameLabelButton" runat="server" Text="Recipient Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResponseDateLabel" runat="server" Column="ResponseDate"><BaseClasses:LinkButton ID="ResponseDateLabelButton" runat="server" Text="Response Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectionReportNoLabel" runat="server" Column="InspectionReportNo"><BaseClasses:LinkButton ID="InspectionReportNoLabelButton" runat="server" Text="Inspection Report No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ConcernDetailsLabel" runat="server" Text="Concern Details" /></th><th><BaseClasses:Literal ID="RootCauseLabel" runat="server" Text="Root Cause" /></th><th><BaseClasses:Literal ID="CorrectiveActionFieldLabel" runat="server" Text="Corrective Action" /></th><th><BaseClasses:Literal ID="ReviewLabel" runat="server" Text="Review" /></th><th><BaseClasses:FieldSortControl ID="ResponsibleManagerLabel" runat="server" Column="ResponsibleManager"><BaseClasses:LinkButton ID="ResponsibleManagerLabelButton" runat="server" Text="Responsible Manager" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ClosingDateLabel" runat="server" Column="ClosingDate"><BaseClasses:LinkButton ID="ClosingDateLabelButton" runat="server" Text="Closing Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="CorrectiveActionTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CorrectiveActionTableControlRecordControl ID="CorrectiveActionTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="CorrectiveActionRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditCorrectiveActionPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="CorrectiveActionRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowCorrectiveActionPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="CorrectiveActionRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CARNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ActionType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Type" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SubjectOfCAR" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ActivatingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ResponseRequiredDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Originator" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OriginatorsCompany" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="AssignedTo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RecipientName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ResponseDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectionReportNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ConcernDetails" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RootCause" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CorrectiveActionTableFieldValue" runat="server" Column="CorrectiveAction" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Review" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ResponsibleManager" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ClosingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
        </tr></Sel:CorrectiveActionTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CorrectiveActionTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
