<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowProductTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowProductTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Product List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:ProductTableControl ID="ProductTableControl" runat="server" Table="GalveTor.Business.ProductTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="ProductTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="ProductTableTitle" runat="server" Text="Product" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="ProductSearchArea" runat="server"><BaseClasses:TextBox ID="ProductSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="ProductSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category" />: <BaseClasses:FieldValueFilterControl ID="CategoryIDFilter" runat="server" Column="CategoryID"><BaseClasses:DropDownList ID="CategoryIDFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="pager"><uc:Pagination ID="ProductPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="ProductTotalItems" runat="server"><BaseClasses:Label ID="ProductTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th>Small Image</th><th><BaseClasses:FieldSortControl ID="ProductCodeLabel" runat="server" Column="ProductCode"><BaseClasses:LinkButton ID="ProductCodeLabelButton" runat="server" Text="Product Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProductNameLabel" runat="server" Column="ProductName"><BaseClasses:LinkButton ID="ProductNameLabelButton" runat="server" Text="Product Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CategoryIDLabel1" runat="server" Column="CategoryID"><BaseClasses:LinkButton ID="CategoryIDLabel1Button" runat="server" Text="Category" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StockCodeLabel1" runat="server" Column="StockCode"><BaseClasses:LinkButton ID="StockCodeLabel1Button" runat="server" Text="Stock Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ShortDescriptionLabel" runat="server" Column="ShortDescription"><BaseClasses:LinkButton ID="ShortDescriptionLabelButton" runat="server" Text="Short Description" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="ProductTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:ProductTableControlRecordControl ID="ProductTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="ProductRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowProductPage.aspx?Key={0}" /></td>
          <td><BaseClasses:FieldValueImage ID="SmallImage" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ProductName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ShortDescription" runat="server" /></td>
        </tr></Sel:ProductTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:ProductTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
