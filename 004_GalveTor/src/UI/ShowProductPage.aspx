<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowProductPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowProductPage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Product</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:ProductRecordControl ID="ProductRecordControl" runat="server" Table="GalveTor.Business.ProductTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="ProductDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="ProductDialogTitle" runat="server" Text="Product" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ProductCodeLabel" runat="server" Text="Product Code" /></td><td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ProductNameLabel" runat="server" Text="Product Name" /></td><td><BaseClasses:FieldValueLiteral ID="ProductName" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category" /></td><td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="StockCodeLabel" runat="server" Text="Stock Code" /></td><td><BaseClasses:FieldValueLiteral ID="StockCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomersPartCodeLabel" runat="server" Text="Customers Part Code" /></td><td><BaseClasses:FieldValueLiteral ID="CustomersPartCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="UnitCodeLabel" runat="server" Text="Unit Code" /></td><td><BaseClasses:FieldValueLiteral ID="UnitCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ProductTypeLabel" runat="server" Text="Product Type" /></td><td><BaseClasses:FieldValueLiteral ID="ProductType" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ShortDescriptionLabel" runat="server" Text="Short Description" /></td><td><BaseClasses:FieldValueLiteral ID="ShortDescription" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></td><td><BaseClasses:FieldValueTextBox ID="Explanations" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ExplanationsRequiredFieldValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ExplanationsTextBoxMaxLengthValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ExplanationsFieldValueValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ExplanationsRecordControlCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ExplanationsCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ActiveLabel" runat="server" Text="Active" /></td><td><BaseClasses:FieldValueLiteral ID="Active" runat="server" /></td></tr>
    </table>
  </Sel:ProductRecordControl>
  <Sel:ProductPictureTableControl2 ID="ProductPictureTableControl2" runat="server" Table="GalveTor.Business.ProductPictureTable" ParentRecordControl="ProductRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="ProductPictureTableIcon2" runat="server" Visible="false" /></h2>
    <div class="pager"></div>
    <BaseClasses:Literal ID="ProductPictureTableTitle2" runat="server" Text="Product Picture Table Title2" />
    <BaseClasses:PagingControl ID="ProductPictureTotalItems2" runat="server"><BaseClasses:Label ID="ProductPictureTotalItems2Label" runat="server" /></BaseClasses:PagingControl>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:Literal ID="PictureLabel1" runat="server" Text="Picture" /></th></tr>
      <BaseClasses:RecordRepeater ID="ProductPictureTableControl2RecordRepeater0" runat="server"><ItemTemplate>
        <Sel:ProductPictureTableControl2RecordControl ID="ProductPictureTableControl2RecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueImage ID="Picture1" runat="server" Column="Picture" /></td>
        </tr></Sel:ProductPictureTableControl2RecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:ProductPictureTableControl2>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
