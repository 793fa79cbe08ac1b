<%@ Page Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.ShowMaintenanceMandatoryRequestTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTorUI" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="CyveNia" Namespace="CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestTablePage" Assembly="CyveNia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Maintenance Requests</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<CyveNia:MaintenanceMandatoryRequestTableControl ID="MaintenanceMandatoryRequestTableControl" runat="server" Table="CyveNia.Business.MaintenanceMandatoryRequestTable">
<div class="toolbar"><h3><BaseClasses:Literal ID="MaintenanceMandatoryRequestTableTitle" runat="server" Text="Maintenance Request" /></h3>
<span>Items: <BaseClasses:PagingControl ID="MaintenanceMandatoryRequestTotalItems" runat="server"><BaseClasses:Label ID="MaintenanceMandatoryRequestTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span>
<BaseClasses:SearchTextControl ID="MaintenanceMandatoryRequestSearchArea" runat="server"><BaseClasses:TextBox ID="MaintenanceMandatoryRequestSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestSearchButton" runat="server" Text="Search" />
<BaseClasses:Literal ID="ProductCode1Label" runat="server" Text="Product Code:" />
<BaseClasses:FieldValueFilterControl ID="ProductCode1Filter" runat="server"><BaseClasses:DropDownList ID="ProductCode1FilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestNewButton" runat="server" Text="New" RedirectUrl="AddMaintenanceMandatoryRequestPage.aspx" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestEditButton" runat="server" Text="Edit" RedirectUrl="EditMaintenanceMandatoryRequestPage.aspx?Key={0}" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestDeleteButton" runat="server" Text="Delete" />
<GalveTor:ThemeButton ID="MaintenanceMandatoryRequestExportButton" runat="server" Text="Export" />
<CyveNiaUC:Pagination ID="MaintenanceMandatoryRequestPagination" runat="server" />
<BaseClasses:FieldValueFilterControl ID="CustomerCodeFilter" runat="server"><BaseClasses:DropDownList ID="CustomerCodeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:FieldValueFilterControl ID="PriorityFilter" runat="server"><BaseClasses:DropDownList ID="PriorityFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
<table class="list">
<tr><th></th><th><BaseClasses:FieldSortControl ID="RequestIDLabel" runat="server"><BaseClasses:LinkButton ID="RequestIDLabelButton" runat="server" Text="Request ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RequestTitleLabel" runat="server"><BaseClasses:LinkButton ID="RequestTitleLabelButton" runat="server" Text="Request Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeCodeLabel1" runat="server"><BaseClasses:LinkButton ID="TypeCodeLabel1Button" runat="server" Text="Type Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomerCodeLabel" runat="server"><BaseClasses:LinkButton ID="CustomerCodeLabelButton" runat="server" Text="Customer Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ProductCodeLabel" runat="server"><BaseClasses:LinkButton ID="ProductCodeLabelButton" runat="server" Text="Product Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EquipmentCodeLabel1" runat="server"><BaseClasses:LinkButton ID="EquipmentCodeLabel1Button" runat="server" Text="Equipment Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SerialNoLabel" runat="server"><BaseClasses:LinkButton ID="SerialNoLabelButton" runat="server" Text="Serial No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RequestDateLabel" runat="server"><BaseClasses:LinkButton ID="RequestDateLabelButton" runat="server" Text="Request Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RequestByLabel" runat="server"><BaseClasses:LinkButton ID="RequestByLabelButton" runat="server" Text="Request By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="RequestDetailLabel" runat="server" Text="Request Detail" /></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="MaintenanceMandatoryRequestTableControlRecordRepeater0" runat="server"><ItemTemplate>
<CyveNia:MaintenanceMandatoryRequestTableControlRecordControl ID="MaintenanceMandatoryRequestTableControlRecordControlRow" runat="server"><tr>
<td><BaseClasses:ImageButton ID="MaintenanceMandatoryRequestRecordRowEditButton" runat="server" RedirectUrl="EditMaintenanceMandatoryRequestPage.aspx?Key={0}" AlternateText="Edit" /> <BaseClasses:TableControlRadioButton ID="MaintenanceMandatoryRequestRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestID" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestTitle" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="TypeCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestDate" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="RequestBy" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td><td><BaseClasses:FieldValueTextBox ID="RequestDetail" runat="server" Columns="40" TextMode="MultiLine" Rows="3" /> <BaseClasses:RequiredFieldValidator ID="RequestDetailRequiredFieldValidator" runat="server" ControlToValidate="RequestDetail" ErrorMessage="Request Detail is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="RequestDetailTextBoxMaxLengthValidator" runat="server" ControlToValidate="RequestDetail" ErrorMessage="Request Detail is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="RequestDetailFieldValueValidator" runat="server" ControlToValidate="RequestDetail" ErrorMessage="Request Detail is not a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="RequestDetailRecordControlCustomValidator" runat="server" ControlToValidate="RequestDetail" Display="Dynamic" /> <BaseClasses:CustomValidator ID="RequestDetailCustomValidator" runat="server" ControlToValidate="RequestDetail" Display="Dynamic" /></td><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
</tr></CyveNia:MaintenanceMandatoryRequestTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</CyveNia:MaintenanceMandatoryRequestTableControl>
<div><CyveNiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
