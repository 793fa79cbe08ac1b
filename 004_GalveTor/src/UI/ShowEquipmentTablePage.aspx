<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowEquipmentTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowEquipmentTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Equipment List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:EquipmentTableControl ID="EquipmentTableControl" runat="server" Table="GalveTor.Business.EquipmentTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="EquipmentTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EquipmentTableTitle" runat="server" Text="Equipment" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="EquipmentSearchArea" runat="server"><BaseClasses:TextBox ID="EquipmentSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="EquipmentSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="EquipmentTypeCodeLabel" runat="server" Text="Equipment Type Code" />: <BaseClasses:FieldValueFilterControl ID="EquipmentTypeCodeFilter" runat="server" Column="EquipmentTypeCode"><BaseClasses:DropDownList ID="EquipmentTypeCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Status: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="EquipmentNewButton" runat="server" Text="New" RedirectUrl="AddEquipmentPage.aspx" /> <uc:ThemeButton ID="EquipmentEditButton" runat="server" Text="Edit" RedirectUrl="EditEquipmentPage.aspx?Key={0}" /> <uc:ThemeButton ID="EquipmentDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="EquipmentExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="EquipmentPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="EquipmentTotalItems" runat="server"><BaseClasses:Label ID="EquipmentTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="EquipmentCodeLabel" runat="server" Column="EquipmentCode"><BaseClasses:LinkButton ID="EquipmentCodeLabelButton" runat="server" Text="Equipment Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DescriptionLabel" runat="server" Column="Description"><BaseClasses:LinkButton ID="DescriptionLabelButton" runat="server" Text="Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EquipmentTypeCodeLabel1" runat="server" Column="EquipmentTypeCode"><BaseClasses:LinkButton ID="EquipmentTypeCodeLabel1Button" runat="server" Text="Equipment Type Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyStartDateLabel" runat="server" Column="WarrantyStartDate"><BaseClasses:LinkButton ID="WarrantyStartDateLabelButton" runat="server" Text="Warranty Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyEndDateLabel" runat="server" Column="WarrantyEndDate"><BaseClasses:LinkButton ID="WarrantyEndDateLabelButton" runat="server" Text="Warranty End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WarrantyCostLabel" runat="server" Column="WarrantyCost"><BaseClasses:LinkButton ID="WarrantyCostLabelButton" runat="server" Text="Warranty Cost" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="WarrantyCoverageLabel" runat="server" Text="Warranty Coverage" /></th><th><BaseClasses:FieldSortControl ID="ModelLabel" runat="server" Column="Model"><BaseClasses:LinkButton ID="ModelLabelButton" runat="server" Text="Model" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ModelYearLabel" runat="server" Column="ModelYear"><BaseClasses:LinkButton ID="ModelYearLabelButton" runat="server" Text="Model Year" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SerialNoLabel" runat="server" Column="SerialNo"><BaseClasses:LinkButton ID="SerialNoLabelButton" runat="server" Text="Serial No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchaseDateLabel" runat="server" Column="PurchaseDate"><BaseClasses:LinkButton ID="PurchaseDateLabelButton" runat="server" Text="Purchase Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="GeneralNotesLabel" runat="server" Text="General Notes" /></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="EquipmentTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EquipmentTableControlRecordControl ID="EquipmentTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="EquipmentRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditEquipmentPage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="EquipmentRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowEquipmentPage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="EquipmentRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Description" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EquipmentTypeCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarrantyStartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarrantyEndDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarrantyCost" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WarrantyCoverage" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Model" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ModelYear" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PurchaseDate" runat="server" /></td>
          <td><BaseClasses:FieldValueTextBox ID="GeneralNotes" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="GeneralNotesRequiredFieldValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="GeneralNotesTextBoxMaxLengthValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="GeneralNotesFieldValueValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="GeneralNotesRecordControlCustomValidator" runat="server" ErrorMessage="General Notes is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="GeneralNotesCustomValidator" runat="server" ErrorMessage="General Notes is not valid." Text="*" Display="Dynamic" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
        </tr></Sel:EquipmentTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EquipmentTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
