<%@ Page Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.ShowEquipmentPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTorUI" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="CyveNia" Namespace="CyveNia.UI.Controls.ShowEquipmentPage" Assembly="CyveNia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Equipment</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" />
<CyveNiaUC:Header ID="PageHeader" runat="server" />
<CyveNiaUC:Menu ID="Menu" runat="server" />
<CyveNia:EquipmentRecordControl ID="EquipmentRecordControl" runat="server" Table="CyveNia.Business.EquipmentTable">
<h2><BaseClasses:Literal ID="EquipmentDialogTitle" runat="server" Text="Equipment" /></h2>
<table class="record">
<tr><th><BaseClasses:Literal ID="EquipmentCodeLabel" runat="server" Text="Equipment Code" /></th><td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="DescriptionLabel" runat="server" Text="Description" /></th><td><BaseClasses:FieldValueLiteral ID="Description" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="EquipmentTypeCodeLabel" runat="server" Text="Equipment Type Code" /></th><td><BaseClasses:FieldValueLiteral ID="EquipmentTypeCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ResourceGroupCodeLabel" runat="server" Text="Resource Group Code" /></th><td><BaseClasses:FieldValueLiteral ID="ResourceGroupCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="GroupCodeLabel" runat="server" Text="Group Code" /></th><td><BaseClasses:FieldValueLiteral ID="GroupCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="StatusLabel" runat="server" Text="Status" /></th><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ManufaturerCodeLabel" runat="server" Text="Manufaturer Code" /></th><td><BaseClasses:FieldValueLiteral ID="ManufaturerCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="DepartmentCodeLabel" runat="server" Text="Department Code" /></th><td><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="LocationCodeLabel" runat="server" Text="Location Code" /></th><td><BaseClasses:FieldValueLiteral ID="LocationCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WorkCenterCodeLabel" runat="server" Text="Work Center Code" /></th><td><BaseClasses:FieldValueLiteral ID="WorkCenterCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WarrantyStartDateLabel" runat="server" Text="Warranty Start Date" /></th><td><BaseClasses:FieldValueLiteral ID="WarrantyStartDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WarrantyEndDateLabel" runat="server" Text="Warranty End Date" /></th><td><BaseClasses:FieldValueLiteral ID="WarrantyEndDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WarrantyCostLabel" runat="server" Text="Warranty Cost" /></th><td><BaseClasses:FieldValueLiteral ID="WarrantyCost" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="WarrantyCoverageLabel" runat="server" Text="Warranty Coverage" /></th><td><BaseClasses:FieldValueLiteral ID="WarrantyCoverage" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ModelLabel" runat="server" Text="Model" /></th><td><BaseClasses:FieldValueLiteral ID="Model" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ModelYearLabel" runat="server" Text="Model Year" /></th><td><BaseClasses:FieldValueLiteral ID="ModelYear" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SerialNoLabel" runat="server" Text="Serial No" /></th><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="PurchaseDateLabel" runat="server" Text="Purchase Date" /></th><td><BaseClasses:FieldValueLiteral ID="PurchaseDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="PurchaseAmountLabel" runat="server" Text="Purchase Amount" /></th><td><BaseClasses:FieldValueLiteral ID="PurchaseAmount" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="VendorLabel" runat="server" Text="Vendor" /></th><td><BaseClasses:FieldValueLiteral ID="Vendor" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ModelNotesLabel" runat="server" Text="Model Notes" /></th><td><BaseClasses:FieldValueLiteral ID="ModelNotes" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="GeneralNotesLabel" runat="server" Text="General Notes" /></th><td><BaseClasses:FieldValueLiteral ID="GeneralNotes" runat="server" /></td></tr>
</table>
</CyveNia:EquipmentRecordControl>
<CyveNia:MaintenanceMandatoryRequestTableControl ID="MaintenanceMandatoryRequestTableControl" runat="server" Table="CyveNia.Business.MaintenanceMandatoryRequestTable" ParentRecordControl="EquipmentRecordControl" ParentColumn="EquipmentCode">
<div class="toolbar"><h3><BaseClasses:Literal ID="MaintenanceMandatoryRequestTableTitle" runat="server" Text="Maintenance Request" /></h3>
<span>Items: <BaseClasses:PagingControl ID="MaintenanceMandatoryRequestTotalItems" runat="server"><BaseClasses:Label ID="MaintenanceMandatoryRequestTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span>
<BaseClasses:SearchTextControl ID="MaintenanceMandatoryRequestSearchArea" runat="server"><BaseClasses:TextBox ID="MaintenanceMandatoryRequestSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestSearchButton" runat="server" Text="Search" />
<BaseClasses:Literal ID="TypeCodeLabel" runat="server" Text="Type Code:" />
<BaseClasses:FieldValueFilterControl ID="TypeCodeFilter" runat="server"><BaseClasses:DropDownList ID="TypeCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:Literal ID="LocationCodeLabel1" runat="server" Text="Location Code:" />
<BaseClasses:FieldValueFilterControl ID="LocationCodeFilter" runat="server"><BaseClasses:DropDownList ID="LocationCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestNewButton" runat="server" Text="New" RedirectUrl="AddMaintenanceMandatoryRequestPage.aspx" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestEditButton" runat="server" Text="Edit" RedirectUrl="EditMaintenanceMandatoryRequestPage.aspx?Key={0}" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestDeleteButton" runat="server" Text="Delete" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestExportButton" runat="server" Text="Export" />
<CyveNiaUC:Pagination ID="MaintenanceMandatoryRequestPagination" runat="server" /></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="RequestTitleLabel" runat="server"><BaseClasses:LinkButton ID="RequestTitleLabelButton" runat="server" Text="Request Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeCodeLabel1" runat="server"><BaseClasses:LinkButton ID="TypeCodeLabel1Button" runat="server" Text="Type Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="GroupCodeLabel1" runat="server"><BaseClasses:LinkButton ID="GroupCodeLabel1Button" runat="server" Text="Group Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentCodeLabel1" runat="server"><BaseClasses:LinkButton ID="DepartmentCodeLabel1Button" runat="server" Text="Department Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LocationCodeLabel2" runat="server"><BaseClasses:LinkButton ID="LocationCodeLabel2Button" runat="server" Text="Location Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RequestDateLabel" runat="server"><BaseClasses:LinkButton ID="RequestDateLabelButton" runat="server" Text="Request Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RequestByLabel" runat="server"><BaseClasses:LinkButton ID="RequestByLabelButton" runat="server" Text="Request By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="RequestDetailLabel" runat="server" Text="Request Detail" /></th><th><BaseClasses:FieldSortControl ID="StatusLabel1" runat="server"><BaseClasses:LinkButton ID="StatusLabel1Button" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="MaintenanceMandatoryRequestTableControlRecordRepeater0" runat="server"><ItemTemplate>
<CyveNia:MaintenanceMandatoryRequestTableControlRecordControl ID="MaintenanceMandatoryRequestTableControlRecordControlRow" runat="server"><tr>
<td><BaseClasses:ImageButton ID="MaintenanceMandatoryRequestRecordRowEditButton" runat="server" RedirectUrl="EditMaintenanceMandatoryRequestPage.aspx?Key={0}" AlternateText="Edit" /> <BaseClasses:ImageButton ID="MaintenanceMandatoryRequestRecordRowViewButton" runat="server" RedirectUrl="ShowMaintenanceMandatoryRequestPage.aspx?Key={0}" AlternateText="View" /> <BaseClasses:TableControlRadioButton ID="MaintenanceMandatoryRequestRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestTitle" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="TypeCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="GroupCode1" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="DepartmentCode1" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="LocationCode1" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestBy" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestDetail" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Status1" runat="server" /></td>
</tr></CyveNia:MaintenanceMandatoryRequestTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</CyveNia:MaintenanceMandatoryRequestTableControl>
<div><GalveTor:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<div><CyveNiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
