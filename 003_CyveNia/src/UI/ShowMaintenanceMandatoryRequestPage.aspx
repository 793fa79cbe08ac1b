<%@ Page Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.ShowMaintenanceMandatoryRequestPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTorUI" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Pagination" Src="Pagination.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="CyveNiaUC" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="CyveNia" Namespace="CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestPage" Assembly="CyveNia" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Maintenance Request</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<CyveNia:MaintenanceMandatoryRequestRecordControl ID="MaintenanceMandatoryRequestRecordControl" runat="server" Table="CyveNia.Business.MaintenanceMandatoryRequestTable">
<h2><BaseClasses:Literal ID="MaintenanceMandatoryRequestDialogTitle" runat="server" Text="Maintenance Request" /></h2>
<table class="record">
<tr><th><BaseClasses:Literal ID="RequestIDLabel" runat="server" Text="Request ID" /></th><td><BaseClasses:FieldValueLiteral ID="RequestID" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RequestTitleLabel" runat="server" Text="Request Title" /></th><td><BaseClasses:FieldValueLiteral ID="RequestTitle" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="TypeCodeLabel" runat="server" Text="Type Code" /></th><td><BaseClasses:FieldValueLiteral ID="TypeCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></th><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ProductCodeLabel" runat="server" Text="Product Code" /></th><td><BaseClasses:FieldValueLiteral ID="ProductCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="EquipmentCodeLabel" runat="server" Text="Equipment Code" /></th><td><BaseClasses:FieldValueLiteral ID="EquipmentCode" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SerialNoLabel" runat="server" Text="Serial No" /></th><td><BaseClasses:FieldValueLiteral ID="SerialNo" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RequestDateLabel" runat="server" Text="Request Date" /></th><td><BaseClasses:FieldValueLiteral ID="RequestDate" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RequestByLabel" runat="server" Text="Request By" /></th><td><BaseClasses:FieldValueLiteral ID="RequestBy" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="PriorityLabel" runat="server" Text="Priority" /></th><td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RequestDetailLabel" runat="server" Text="Request Detail" /></th><td><BaseClasses:FieldValueLiteral ID="RequestDetail" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="StatusLabel" runat="server" Text="Status" /></th><td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td></tr>
</table>
</CyveNia:MaintenanceMandatoryRequestRecordControl>
<CyveNia:MaintenanceMandatoryRequestBreakdownTableControl ID="MaintenanceMandatoryRequestBreakdownTableControl" runat="server" Table="CyveNia.Business.MaintenanceMandatoryRequestBreakdownTable" ParentRecordControl="MaintenanceMandatoryRequestRecordControl" ParentColumn="RequestID">
<div class="toolbar"><h3><BaseClasses:Literal ID="MaintenanceMandatoryRequestBreakdownTableTitle" runat="server" Text="Maintenance Request Breakdown" /></h3>
<span>Items: <BaseClasses:PagingControl ID="MaintenanceMandatoryRequestBreakdownTotalItems" runat="server"><BaseClasses:Label ID="MaintenanceMandatoryRequestBreakdownTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></span></div>
<table class="list">
<tr><th></th><th><BaseClasses:Literal ID="BreakdownCodeLabel1" runat="server" Text="Breakdown Code" /></th><th><BaseClasses:FieldSortControl ID="ExplanationLabel" runat="server"><BaseClasses:LinkButton ID="ExplanationLabelButton" runat="server" Text="Explanation" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="MaintenanceMandatoryRequestBreakdownTableControlRecordRepeater0" runat="server"><ItemTemplate>
<CyveNia:MaintenanceMandatoryRequestBreakdownTableControlRecordControl ID="MaintenanceMandatoryRequestBreakdownTableControlRecordControlRow" runat="server"><tr>
<td></td><td><BaseClasses:FieldValueLiteral ID="BreakdownCode" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Explanation" runat="server" /></td>
</tr></CyveNia:MaintenanceMandatoryRequestBreakdownTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</CyveNia:MaintenanceMandatoryRequestBreakdownTableControl>
<div><GalveTor:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<div><CyveNiaUC:Footer ID="PageFooter" runat="server" /></div>
<div><BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" /></div>
</form>
</body>
</html>
