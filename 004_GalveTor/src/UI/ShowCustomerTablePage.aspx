<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowCustomerTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowCustomerTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Customer List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:CustomerTableControl ID="CustomerTableControl" runat="server" Table="GalveTor.Business.CustomerTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="CustomerTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="CustomerTableTitle" runat="server" Text="Customer" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="CustomerSearchArea" runat="server"><BaseClasses:TextBox ID="CustomerSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="CustomerSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" />: <BaseClasses:FieldValueFilterControl ID="CategoryIDFilter" runat="server" Column="CategoryID"><BaseClasses:DropDownList ID="CategoryIDFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="CustomerNewButton" runat="server" Text="New" RedirectUrl="AddCustomerPage.aspx" /> <uc:ThemeButton ID="CustomerEditButton" runat="server" Text="Edit" RedirectUrl="EditCustomerPage.aspx?Key={0}" /> <uc:ThemeButton ID="CustomerDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="CustomerExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="CustomerPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="CustomerTotalItems" runat="server"><BaseClasses:Label ID="CustomerTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="CustomerCodeLabel" runat="server" Column="CustomerCode"><BaseClasses:LinkButton ID="CustomerCodeLabelButton" runat="server" Text="Customer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerTitleLabel" runat="server" Column="CustomerTitle"><BaseClasses:LinkButton ID="CustomerTitleLabelButton" runat="server" Text="Customer Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CategoryIDLabel1" runat="server" Column="CategoryID"><BaseClasses:LinkButton ID="CategoryIDLabel1Button" runat="server" Text="Category ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalesRepresantativeLabel1" runat="server" Column="SalesRepresantative"><BaseClasses:LinkButton ID="SalesRepresantativeLabel1Button" runat="server" Text="Sales Represantative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupportRepresantativeLabel" runat="server" Column="SupportRepresantative"><BaseClasses:LinkButton ID="SupportRepresantativeLabelButton" runat="server" Text="Support Represantative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerTypeLabel" runat="server" Column="CustomerType"><BaseClasses:LinkButton ID="CustomerTypeLabelButton" runat="server" Text="Customer Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="CustomerSinceLabel" runat="server" Column="CustomerSince"><BaseClasses:LinkButton ID="CustomerSinceLabelButton" runat="server" Text="Customer Since" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ABNLabel" runat="server" Column="ABN"><BaseClasses:LinkButton ID="ABNLabelButton" runat="server" Text="ABN" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ABNBranchLabel" runat="server" Column="ABNBranch"><BaseClasses:LinkButton ID="ABNBranchLabelButton" runat="server" Text="ABN Branch" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="CustomerTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CustomerTableControlRecordControl ID="CustomerTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="CustomerRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditCustomerPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="CustomerRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowCustomerPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="CustomerRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SalesRepresantative" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupportRepresantative" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerSince" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ABN" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ABNBranch" runat="server" /></td>
        </tr></Sel:CustomerTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CustomerTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
