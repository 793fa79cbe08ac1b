<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowEquipmentPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowEquipmentPage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Equipment</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:EquipmentRecordControl ID="EquipmentRecordControl" runat="server" Table="GalveTor.Business.EquipmentTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="EquipmentDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EquipmentDialogTitle" runat="server" Text="Equipment" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EquipmentCodeLabel" runat="server" Text="Equipment Code" /></td><td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="DescriptionLabel" runat="server" Text="Description" /></td><td><BaseClasses:FieldValueLiteral ID="Description" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EquipmentTypeCodeLabel" runat="server" Text="Equipment Type Code" /></td><td><BaseClasses:FieldValueLiteral ID="EquipmentTypeCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="WarrantyStartDateLabel" runat="server" Text="Warranty Start Date" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyStartDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="WarrantyEndDateLabel" runat="server" Text="Warranty End Date" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyEndDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="WarrantyCostLabel" runat="server" Text="Warranty Cost" /></td><td><BaseClasses:FieldValueLiteral ID="WarrantyCost" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="WarrantyCoverageLabel" runat="server" Text="Warranty Coverage" /></td><td><BaseClasses:FieldValueTextBox ID="WarrantyCoverage" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="WarrantyCoverageRequiredFieldValidator" runat="server" ControlToValidate="WarrantyCoverage" ErrorMessage="Warranty Coverage is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="WarrantyCoverageTextBoxMaxLengthValidator" runat="server" ControlToValidate="WarrantyCoverage" ErrorMessage="Warranty Coverage is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="WarrantyCoverageFieldValueValidator" runat="server" ControlToValidate="WarrantyCoverage" ErrorMessage="Warranty Coverage: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="WarrantyCoverageRecordControlCustomValidator" runat="server" ErrorMessage="Warranty Coverage is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="WarrantyCoverageCustomValidator" runat="server" ErrorMessage="Warranty Coverage is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ModelLabel" runat="server" Text="Model" /></td><td><BaseClasses:FieldValueLiteral ID="Model" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ModelYearLabel" runat="server" Text="Model Year" /></td><td><BaseClasses:FieldValueLiteral ID="ModelYear" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SerialNoLabel" runat="server" Text="Serial No" /></td><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="PurchaseDateLabel" runat="server" Text="Purchase Date" /></td><td><BaseClasses:FieldValueLiteral ID="PurchaseDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ModelNotesLabel" runat="server" Text="Model Notes" /></td><td><BaseClasses:FieldValueLiteral ID="ModelNotes" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="GeneralNotesLabel" runat="server" Text="General Notes" /></td><td><BaseClasses:FieldValueTextBox ID="GeneralNotes" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="GeneralNotesRequiredFieldValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="GeneralNotesTextBoxMaxLengthValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="GeneralNotesFieldValueValidator" runat="server" ControlToValidate="GeneralNotes" ErrorMessage="General Notes: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="GeneralNotesRecordControlCustomValidator" runat="server" ErrorMessage="General Notes is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="GeneralNotesCustomValidator" runat="server" ErrorMessage="General Notes is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="StatusLabel" runat="server" Text="Status" /></td><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td></tr>
    </table>
  </Sel:EquipmentRecordControl>
  <Sel:EquipmentCalibrationTableControl ID="EquipmentCalibrationTableControl" runat="server" Table="GalveTor.Business.EquipmentCalibrationTable" ParentRecordControl="EquipmentRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="EquipmentCalibrationTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EquipmentCalibrationTableTitle" runat="server" Text="Equipment Calibration" /></h2>
    <div class="pager"><uc:Pagination ID="EquipmentCalibrationPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="EquipmentCalibrationTotalItems" runat="server"><BaseClasses:Label ID="EquipmentCalibrationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="CalibrationDateLabel" runat="server" Column="CalibrationDate"><BaseClasses:LinkButton ID="CalibrationDateLabelButton" runat="server" Text="Calibration Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CalibrationTitleLabel1" runat="server" Column="CalibrationTitle"><BaseClasses:LinkButton ID="CalibrationTitleLabel1Button" runat="server" Text="Calibration Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CalibrationNoLabel1" runat="server" Column="CalibrationNo"><BaseClasses:LinkButton ID="CalibrationNoLabel1Button" runat="server" Text="Calibration Number" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CalibrationByLabel" runat="server" Column="CalibrationBy"><BaseClasses:LinkButton ID="CalibrationByLabelButton" runat="server" Text="Calibration By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th></tr>
      <BaseClasses:RecordRepeater ID="EquipmentCalibrationTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EquipmentCalibrationTableControlRecordControl ID="EquipmentCalibrationTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="CalibrationDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CalibrationTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CalibrationNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CalibrationBy" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" /></td>
        </tr></Sel:EquipmentCalibrationTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EquipmentCalibrationTableControl>
  <Sel:EquipmentMaintenancePlanTableControl ID="EquipmentMaintenancePlanTableControl" runat="server" Table="GalveTor.Business.EquipmentMaintenancePlanTable" ParentRecordControl="EquipmentRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="EquipmentMaintenancePlanTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EquipmentMaintenancePlanTableTitle" runat="server" Text="Equipment Maintenance Plan" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="EquipmentMaintenancePlanTotalItems" runat="server"><BaseClasses:Label ID="EquipmentMaintenancePlanTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="PlanCodeLabel" runat="server" Column="PlanCode"><BaseClasses:LinkButton ID="PlanCodeLabelButton" runat="server" Text="Plan Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PeriodLabel1" runat="server" Column="Period"><BaseClasses:LinkButton ID="PeriodLabel1Button" runat="server" Text="Period" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LastMaintenanceDateLabel1" runat="server" Column="LastMaintenanceDate"><BaseClasses:LinkButton ID="LastMaintenanceDateLabel1Button" runat="server" Text="Last Maintenance Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="NextMaintenanceDateLabel" runat="server" Column="NextMaintenanceDate"><BaseClasses:LinkButton ID="NextMaintenanceDateLabelButton" runat="server" Text="Next Maintenance Date" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="EquipmentMaintenancePlanTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EquipmentMaintenancePlanTableControlRecordControl ID="EquipmentMaintenancePlanTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="PlanCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Period" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="LastMaintenanceDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="NextMaintenanceDate" runat="server" /></td>
        </tr></Sel:EquipmentMaintenancePlanTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EquipmentMaintenancePlanTableControl>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
