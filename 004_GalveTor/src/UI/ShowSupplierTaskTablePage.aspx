<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowSupplierTaskTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowSupplierTaskTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Supplier Task List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:SupplierTaskTableControl ID="SupplierTaskTableControl" runat="server" Table="GalveTor.Business.SupplierTaskTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="SupplierTaskTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="SupplierTaskTableTitle" runat="server" Text="Supplier Task" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="SupplierTaskSearchArea" runat="server"><BaseClasses:TextBox ID="SupplierTaskSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="SupplierTaskSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="SupplierCodeLabel" runat="server" Text="Supplier Code" />: <BaseClasses:FieldValueFilterControl ID="SupplierCodeFilter" runat="server" Column="SupplierCode"><BaseClasses:DropDownList ID="SupplierCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="SupplierTaskNewButton" runat="server" Text="New" RedirectUrl="AddSupplierTaskPage.aspx" /> <uc:ThemeButton ID="SupplierTaskEditButton" runat="server" Text="Edit" RedirectUrl="EditSupplierTaskPage.aspx?Key={0}" /> <uc:ThemeButton ID="SupplierTaskDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="SupplierTaskExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="SupplierTaskPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="SupplierTaskTotalItems" runat="server"><BaseClasses:Label ID="SupplierTaskTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="TaskIDLabel" runat="server" Column="TaskID"><BaseClasses:LinkButton ID="TaskIDLabelButton" runat="server" Text="Task" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDateLabel" runat="server" Column="TaskDate"><BaseClasses:LinkButton ID="TaskDateLabelButton" runat="server" Text="Task Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SupplierCodeLabel1" runat="server" Column="SupplierCode"><BaseClasses:LinkButton ID="SupplierCodeLabel1Button" runat="server" Text="Supplier Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDescriptionLabel1" runat="server" Column="TaskDescription"><BaseClasses:LinkButton ID="TaskDescriptionLabel1Button" runat="server" Text="Task Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="SupplierContactLabel" runat="server" Column="SupplierContact"><BaseClasses:LinkButton ID="SupplierContactLabelButton" runat="server" Text="Supplier Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchasingRepresentativeLabel" runat="server" Column="PurchasingRepresentative"><BaseClasses:LinkButton ID="PurchasingRepresentativeLabelButton" runat="server" Text="Purchasing Representative" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="SupplierTaskTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SupplierTaskTableControlRecordControl ID="SupplierTaskTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="SupplierTaskRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditSupplierTaskPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="SupplierTaskRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowSupplierTaskPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="SupplierTaskRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierContact" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PurchasingRepresentative" runat="server" /></td>
        </tr></Sel:SupplierTaskTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:SupplierTaskTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
