<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowSupplierPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowSupplierPage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Supplier</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:SupplierRecordControl ID="SupplierRecordControl" runat="server" Table="GalveTor.Business.SupplierTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="SupplierDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="SupplierDialogTitle" runat="server" Text="Supplier" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SupplierCodeLabel" runat="server" Text="Supplier Code" /></td><td><BaseClasses:FieldValueLiteral ID="SupplierCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SupplierTitleLabel" runat="server" Text="Supplier Title" /></td><td><BaseClasses:FieldValueLiteral ID="SupplierTitle" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" /></td><td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="PurchaseRepresantativeLabel" runat="server" Text="Purchase Represantative" /></td><td><BaseClasses:FieldValueLiteral ID="PurchaseRepresantative" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SupportRepresantativeLabel" runat="server" Text="Support Represantative" /></td><td><BaseClasses:FieldValueLiteral ID="SupportRepresantative" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SupplierTypeLabel" runat="server" Text="Supplier Type" /></td><td><BaseClasses:FieldValueLiteral ID="SupplierType" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></td><td><BaseClasses:FieldValueTextBox ID="Explanations" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ExplanationsRequiredFieldValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ExplanationsTextBoxMaxLengthValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ExplanationsFieldValueValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ExplanationsRecordControlCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ExplanationsCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerSinceLabel" runat="server" Text="Customer Since" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerSince" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ABNLabel" runat="server" Text="ABN" /></td><td><BaseClasses:FieldValueLiteral ID="ABN" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ABNBranchLabel" runat="server" Text="ABN Branch" /></td><td><BaseClasses:FieldValueLiteral ID="ABNBranch" runat="server" /></td></tr>
    </table>
  </Sel:SupplierRecordControl>
  <Sel:SupplierTaskTableControl ID="SupplierTaskTableControl" runat="server" Table="GalveTor.Business.SupplierTaskTable" ParentRecordControl="SupplierRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="SupplierTaskTableTitle" runat="server" Text="Supplier Task" /></h2>
    <div class="pager"><uc:Pagination ID="SupplierTaskPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="SupplierTaskTotalItems" runat="server"><BaseClasses:Label ID="SupplierTaskTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="TaskIDLabel" runat="server" Column="TaskID"><BaseClasses:LinkButton ID="TaskIDLabelButton" runat="server" Text="Task" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDateLabel1" runat="server" Column="TaskDate"><BaseClasses:LinkButton ID="TaskDateLabel1Button" runat="server" Text="Task Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDescriptionLabel1" runat="server" Column="TaskDescription"><BaseClasses:LinkButton ID="TaskDescriptionLabel1Button" runat="server" Text="Task Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel1" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="SupplierContactLabel" runat="server" Column="SupplierContact"><BaseClasses:LinkButton ID="SupplierContactLabelButton" runat="server" Text="Supplier Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PurchasingRepresentativeLabel" runat="server" Column="PurchasingRepresentative"><BaseClasses:LinkButton ID="PurchasingRepresentativeLabelButton" runat="server" Text="Purchasing Representative" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="SupplierTaskTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SupplierTaskTableControlRecordControl ID="SupplierTaskTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="TaskID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations1" runat="server" Column="Explanations" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SupplierContact" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PurchasingRepresentative" runat="server" /></td>
        </tr></Sel:SupplierTaskTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:SupplierTaskTableControl>
  <Sel:SupplierContactTableControl ID="SupplierContactTableControl" runat="server" Table="GalveTor.Business.SupplierContactTable" ParentRecordControl="SupplierRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="SupplierContactTableTitle" runat="server" Text="Supplier Contact" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="SupplierContactTotalItems" runat="server"><BaseClasses:Label ID="SupplierContactTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="ContactNameLabel" runat="server" Column="ContactName"><BaseClasses:LinkButton ID="ContactNameLabelButton" runat="server" Text="Contact Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PositionLabel1" runat="server" Column="Position"><BaseClasses:LinkButton ID="PositionLabel1Button" runat="server" Text="Position" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TelephoneLabel" runat="server" Column="Telephone"><BaseClasses:LinkButton ID="TelephoneLabelButton" runat="server" Text="Telephone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FaxLabel" runat="server" Column="Fax"><BaseClasses:LinkButton ID="FaxLabelButton" runat="server" Text="Fax" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EmailLabel" runat="server" Column="Email"><BaseClasses:LinkButton ID="EmailLabelButton" runat="server" Text="Email" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th></tr>
      <BaseClasses:RecordRepeater ID="SupplierContactTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SupplierContactTableControlRecordControl ID="SupplierContactTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="ContactName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Position" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Telephone" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Fax" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Email" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" /></td>
        </tr></Sel:SupplierContactTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:SupplierContactTableControl>
  <Sel:SupplierAddressTableControl ID="SupplierAddressTableControl" runat="server" Table="GalveTor.Business.SupplierAddressTable" ParentRecordControl="SupplierRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="SupplierAddressTableTitle" runat="server" Text="Supplier Address" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="SupplierAddressTotalItems" runat="server"><BaseClasses:Label ID="SupplierAddressTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="AddressTitleLabel" runat="server" Column="AddressTitle"><BaseClasses:LinkButton ID="AddressTitleLabelButton" runat="server" Text="Address Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StreetLabel1" runat="server" Column="Street"><BaseClasses:LinkButton ID="StreetLabel1Button" runat="server" Text="Street" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="Street2Label1" runat="server" Column="Street2"><BaseClasses:LinkButton ID="Street2Label1Button" runat="server" Text="Street 2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TelephoneLabel1" runat="server" Column="Telephone"><BaseClasses:LinkButton ID="TelephoneLabel1Button" runat="server" Text="Telephone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FaxLabel1" runat="server" Column="Fax"><BaseClasses:LinkButton ID="FaxLabel1Button" runat="server" Text="Fax" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ZipCodeLabel" runat="server" Column="ZipCode"><BaseClasses:LinkButton ID="ZipCodeLabelButton" runat="server" Text="ZIP Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StateLabel" runat="server" Column="State"><BaseClasses:LinkButton ID="StateLabelButton" runat="server" Text="State" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CityLabel" runat="server" Column="City"><BaseClasses:LinkButton ID="CityLabelButton" runat="server" Text="City" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="SupplierAddressTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:SupplierAddressTableControlRecordControl ID="SupplierAddressTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="AddressTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Street" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Street2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Telephone1" runat="server" Column="Telephone" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Fax1" runat="server" Column="Fax" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ZipCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="State" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="City" runat="server" /></td>
        </tr></Sel:SupplierAddressTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:SupplierAddressTableControl>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
