<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowCustomerTaskTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowCustomerTaskTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Customer Task List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:CustomerTaskTableControl ID="CustomerTaskTableControl" runat="server" Table="GalveTor.Business.CustomerTaskTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="CustomerTaskTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="CustomerTaskTableTitle" runat="server" Text="Customer Task" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="CustomerTaskSearchArea" runat="server"><BaseClasses:TextBox ID="CustomerTaskSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="CustomerTaskSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" />: <BaseClasses:FieldValueFilterControl ID="CustomerCodeFilter" runat="server" Column="CustomerCode"><BaseClasses:DropDownList ID="CustomerCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="CustomerTaskNewButton" runat="server" Text="New" RedirectUrl="AddCustomerTaskPage.aspx" /> <uc:ThemeButton ID="CustomerTaskEditButton" runat="server" Text="Edit" RedirectUrl="EditCustomerTaskPage.aspx?Key={0}" /> <uc:ThemeButton ID="CustomerTaskDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="CustomerTaskExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="CustomerTaskPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="CustomerTaskTotalItems" runat="server"><BaseClasses:Label ID="CustomerTaskTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="TaskIDLabel" runat="server" Column="TaskID"><BaseClasses:LinkButton ID="TaskIDLabelButton" runat="server" Text="Task" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDateLabel" runat="server" Column="TaskDate"><BaseClasses:LinkButton ID="TaskDateLabelButton" runat="server" Text="Task Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerCodeLabel1" runat="server" Column="CustomerCode"><BaseClasses:LinkButton ID="CustomerCodeLabel1Button" runat="server" Text="Customer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDescriptionLabel1" runat="server" Column="TaskDescription"><BaseClasses:LinkButton ID="TaskDescriptionLabel1Button" runat="server" Text="Task Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="CustomerContactLabel" runat="server" Column="CustomerContact"><BaseClasses:LinkButton ID="CustomerContactLabelButton" runat="server" Text="Customer Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalesRepresentativeLabel" runat="server" Column="SalesRepresentative"><BaseClasses:LinkButton ID="SalesRepresentativeLabelButton" runat="server" Text="Sales Representative" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="CustomerTaskTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CustomerTaskTableControlRecordControl ID="CustomerTaskTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="CustomerTaskRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditCustomerTaskPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="CustomerTaskRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowCustomerTaskPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="CustomerTaskRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SalesRepresentative" runat="server" /></td>
        </tr></Sel:CustomerTaskTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CustomerTaskTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
