<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowCustomerPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowCustomerPage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Customer</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <uc:Header ID="PageHeader" runat="server" />
  <Sel:CustomerRecordControl ID="CustomerRecordControl" runat="server" Table="GalveTor.Business.CustomerTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="CustomerDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="CustomerDialogTitle" runat="server" Text="Customer" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerTitleLabel" runat="server" Text="Customer Title" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerTitle" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CategoryIDLabel" runat="server" Text="Category ID" /></td><td><BaseClasses:FieldValueLiteral ID="CategoryID" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SalesRepresantativeLabel" runat="server" Text="Sales Represantative" /></td><td><BaseClasses:FieldValueLiteral ID="SalesRepresantative" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SupportRepresantativeLabel" runat="server" Text="Support Represantative" /></td><td><BaseClasses:FieldValueLiteral ID="SupportRepresantative" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerTypeLabel" runat="server" Text="Customer Type" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerType" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></td><td><BaseClasses:FieldValueTextBox ID="Explanations" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="ExplanationsRequiredFieldValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="ExplanationsTextBoxMaxLengthValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="ExplanationsFieldValueValidator" runat="server" ControlToValidate="Explanations" ErrorMessage="Explanations: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="ExplanationsRecordControlCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="ExplanationsCustomValidator" runat="server" ErrorMessage="Explanations is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerSinceLabel" runat="server" Text="Customer Since" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerSince" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ABNLabel" runat="server" Text="ABN" /></td><td><BaseClasses:FieldValueLiteral ID="ABN" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ABNBranchLabel" runat="server" Text="ABN Branch" /></td><td><BaseClasses:FieldValueLiteral ID="ABNBranch" runat="server" /></td></tr>
    </table>
  </Sel:CustomerRecordControl>
  <Sel:CustomerAddressTableControl ID="CustomerAddressTableControl" runat="server" Table="GalveTor.Business.CustomerAddressTable" ParentRecordControl="CustomerRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="CustomerAddressTableTitle" runat="server" Text="Customer Address" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="CustomerAddressTotalItems" runat="server"><BaseClasses:Label ID="CustomerAddressTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="AddressTitleLabel" runat="server" Column="AddressTitle"><BaseClasses:LinkButton ID="AddressTitleLabelButton" runat="server" Text="Address Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StreetLabel1" runat="server" Column="Street"><BaseClasses:LinkButton ID="StreetLabel1Button" runat="server" Text="Street" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="Street2Label1" runat="server" Column="Street2"><BaseClasses:LinkButton ID="Street2Label1Button" runat="server" Text="Street 2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StateLabel" runat="server" Column="State"><BaseClasses:LinkButton ID="StateLabelButton" runat="server" Text="State" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CityLabel" runat="server" Column="City"><BaseClasses:LinkButton ID="CityLabelButton" runat="server" Text="City" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TelephoneLabel1" runat="server" Column="Telephone"><BaseClasses:LinkButton ID="TelephoneLabel1Button" runat="server" Text="Telephone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="Telephone2Label" runat="server" Column="Telephone2"><BaseClasses:LinkButton ID="Telephone2LabelButton" runat="server" Text="Telephone 2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FaxLabel1" runat="server" Column="Fax"><BaseClasses:LinkButton ID="FaxLabel1Button" runat="server" Text="Fax" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ZipCodeLabel" runat="server" Column="ZipCode"><BaseClasses:LinkButton ID="ZipCodeLabelButton" runat="server" Text="ZIP Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CountryLabel" runat="server" Column="Country"><BaseClasses:LinkButton ID="CountryLabelButton" runat="server" Text="Country" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="CustomerAddressTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CustomerAddressTableControlRecordControl ID="CustomerAddressTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="AddressTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Street" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Street2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="State" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="City" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Telephone1" runat="server" Column="Telephone" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Telephone2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Fax1" runat="server" Column="Fax" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ZipCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Country" runat="server" /></td>
        </tr></Sel:CustomerAddressTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CustomerAddressTableControl>
  <Sel:CustomerContactTableControl ID="CustomerContactTableControl" runat="server" Table="GalveTor.Business.CustomerContactTable" ParentRecordControl="CustomerRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="CustomerContactTableTitle" runat="server" Text="Customer Contact" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="CustomerContactTotalItems" runat="server"><BaseClasses:Label ID="CustomerContactTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="ContactNameLabel" runat="server" Column="ContactName"><BaseClasses:LinkButton ID="ContactNameLabelButton" runat="server" Text="Contact Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PositionLabel1" runat="server" Column="Position"><BaseClasses:LinkButton ID="PositionLabel1Button" runat="server" Text="Position" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentLabel1" runat="server" Column="Department"><BaseClasses:LinkButton ID="DepartmentLabel1Button" runat="server" Text="Department" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TelephoneLabel" runat="server" Column="Telephone"><BaseClasses:LinkButton ID="TelephoneLabelButton" runat="server" Text="Telephone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FaxLabel" runat="server" Column="Fax"><BaseClasses:LinkButton ID="FaxLabelButton" runat="server" Text="Fax" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EmailLabel" runat="server" Column="Email"><BaseClasses:LinkButton ID="EmailLabelButton" runat="server" Text="Email" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th></tr>
      <BaseClasses:RecordRepeater ID="CustomerContactTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CustomerContactTableControlRecordControl ID="CustomerContactTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="ContactName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Position" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Department" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Telephone" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Fax" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Email" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" /></td>
        </tr></Sel:CustomerContactTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CustomerContactTableControl>
  <Sel:CustomerTaskTableControl ID="CustomerTaskTableControl" runat="server" Table="GalveTor.Business.CustomerTaskTable" ParentRecordControl="CustomerRecordControl">
    <h2 class="tableTitle"><BaseClasses:Literal ID="CustomerTaskTableTitle" runat="server" Text="Customer Task" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="CustomerTaskTotalItems" runat="server"><BaseClasses:Label ID="CustomerTaskTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="TaskIDLabel" runat="server" Column="TaskID"><BaseClasses:LinkButton ID="TaskIDLabelButton" runat="server" Text="Task" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDateLabel1" runat="server" Column="TaskDate"><BaseClasses:LinkButton ID="TaskDateLabel1Button" runat="server" Text="Task Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationsLabel1" runat="server" Text="Explanations" /></th><th><BaseClasses:FieldSortControl ID="TaskDescriptionLabel1" runat="server" Column="TaskDescription"><BaseClasses:LinkButton ID="TaskDescriptionLabel1Button" runat="server" Text="Task Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerContactLabel" runat="server" Column="CustomerContact"><BaseClasses:LinkButton ID="CustomerContactLabelButton" runat="server" Text="Customer Contact" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SalesRepresentativeLabel" runat="server" Column="SalesRepresentative"><BaseClasses:LinkButton ID="SalesRepresentativeLabelButton" runat="server" Text="Sales Representative" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="CustomerTaskTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:CustomerTaskTableControlRecordControl ID="CustomerTaskTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="TaskID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanations1" runat="server" Column="Explanations" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SalesRepresentative" runat="server" /></td>
        </tr></Sel:CustomerTaskTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:CustomerTaskTableControl>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
