<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowSupplierTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowSupplierTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Supplier List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:SupplierTableControl ID="SupplierTableControl" runat="server" Table="GalveTor.Business.SupplierTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="SupplierTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="SupplierTableTitle" runat="server" Text="Supplier" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="SupplierSearchArea" runat="server"><BaseClasses:TextBox ID="SupplierSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="SupplierSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" />: <BaseClasses:FieldValueFilterControl ID="CategoryIDFilter" runat="server" Column="CategoryID"><BaseClasses:DropDownList ID="CategoryIDFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="SupplierNewButton" runat="server" Text="New" RedirectUrl="AddSupplierPage.aspx" /> <uc:ThemeButton ID="SupplierEditButton" runat="server" Text="Edit" RedirectUrl="EditSupplierPage.aspx?Key={0}" /> <uc:ThemeButton ID="SupplierDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="SupplierExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="SupplierPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="SupplierTotalItems" runat="server"><BaseClasses:Label ID="SupplierTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="SupplierCodeLabel" runat="server" Column="SupplierCode"><BaseClasses:LinkButton ID="SupplierCodeLabelButton" runat="server" Text="Supplier Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierTitleLabel" runat="server" Column="SupplierTitle"><BaseClasses:LinkButton ID="SupplierTitleLabelButton" runat="server" Text="Supplier Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CategoryIDLabel1" runat="server" Column="CategoryID"><BaseClasses:LinkButton ID="CategoryIDLabel1Button" runat="server" Text="Category ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchaseRepresantativeLabel1" runat="server" Column="PurchaseRepresantative"><BaseClasses:LinkButton ID="PurchaseRepresantativeLabel1Button" runat="server" Text="Purchase Represantative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupportRepresantativeLabel" runat="server" Column="SupportRepresantative"><BaseClasses:LinkButton ID="SupportRepresantativeLabelButton" runat="server" Text="Support Represantative" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierTypeLabel" runat="server" Column="SupplierType"><BaseClasses:LinkButton ID="SupplierTypeLabelButton" runat="server" Text="Supplier Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="CustomerSinceLabel" runat="server" Column="CustomerSince"><BaseClasses:LinkButton ID="CustomerSinceLabelButton" runat="server" Text="Customer Since" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ABNLabel" runat="server" Column="ABN"><BaseClasses:LinkButton ID="ABNLabelButton" runat="server" Text="ABN" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ABNBranchLabel" runat="server" Column="ABNBranch"><BaseClasses:LinkButton ID="ABNBranchLabelButton" runat="server" Text="ABN Branch" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="SupplierTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SupplierTableControlRecordControl ID="SupplierTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="SupplierRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditSupplierPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="SupplierRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowSupplierPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="SupplierRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PurchaseRepresantative" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupportRepresantative" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerSince" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ABN" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ABNBranch" runat="server" /></td>
        </tr></Sel:SupplierTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:SupplierTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
