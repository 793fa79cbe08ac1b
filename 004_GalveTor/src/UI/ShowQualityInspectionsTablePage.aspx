<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowQualityInspectionsTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowQualityInspectionsTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Quality Inspections</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:QualityInspectionsTableControl ID="QualityInspectionsTableControl" runat="server" Table="GalveTor.Business.QualityInspectionsView">
    <h2 class="tableTitle"><BaseClasses:Image ID="QualityInspectionsTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="QualityInspectionsTableTitle" runat="server" Text="Quality Inspections" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="QualityInspectionsSearchArea" runat="server"><BaseClasses:TextBox ID="QualityInspectionsSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="QualityInspectionsSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="TypeLabel" runat="server" Text="Type" />: <BaseClasses:FieldValueFilterControl ID="TypeFilter" runat="server" Column="Type"><BaseClasses:DropDownList ID="TypeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="OrderNoLabel" runat="server" Text="Order No" />: <BaseClasses:FieldValueFilterControl ID="OrderNoFilter" runat="server" Column="OrderNo"><BaseClasses:DropDownList ID="OrderNoFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="PartName1Label" runat="server" Text="Part Name" />: <BaseClasses:FieldValueFilterControl ID="PartNameFilter" runat="server" Column="PartName"><BaseClasses:DropDownList ID="PartNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Priority: <BaseClasses:FieldValueFilterControl ID="PriorityFilter" runat="server" Column="Priority"><BaseClasses:DropDownList ID="PriorityFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Inspection Plan: <BaseClasses:FieldValueFilterControl ID="InspectionPlanFilter" runat="server" Column="InspectionPlan"><BaseClasses:DropDownList ID="InspectionPlanFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Inspected By: <BaseClasses:FieldValueFilterControl ID="InspectedByFilter" runat="server" Column="InspectedBy"><BaseClasses:DropDownList ID="InspectedByFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="QualityInspectionsExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="QualityInspectionsPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="QualityInspectionsTotalItems" runat="server"><BaseClasses:Label ID="QualityInspectionsTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="EntryNoLabel" runat="server" Column="EntryNo"><BaseClasses:LinkButton ID="EntryNoLabelButton" runat="server" Text="Entry No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ArrivingDateLabel" runat="server" Column="ArrivingDate"><BaseClasses:LinkButton ID="ArrivingDateLabelButton" runat="server" Text="Arriving Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeLabel1" runat="server" Column="Type"><BaseClasses:LinkButton ID="TypeLabel1Button" runat="server" Text="Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OrderNoLabel1" runat="server" Column="OrderNo"><BaseClasses:LinkButton ID="OrderNoLabel1Button" runat="server" Text="Order No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DocumentDateLabel" runat="server" Column="DocumentDate"><BaseClasses:LinkButton ID="DocumentDateLabelButton" runat="server" Text="Document Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BusinessTitleLabel" runat="server" Column="BusinessTitle"><BaseClasses:LinkButton ID="BusinessTitleLabelButton" runat="server" Text="Business Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LotNumberLabel" runat="server" Column="LotNumber"><BaseClasses:LinkButton ID="LotNumberLabelButton" runat="server" Text="Lot Number" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartNoLabel" runat="server" Column="PartNo"><BaseClasses:LinkButton ID="PartNoLabelButton" runat="server" Text="Part No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartNameLabel" runat="server" Column="PartName"><BaseClasses:LinkButton ID="PartNameLabelButton" runat="server" Text="Part Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomersPartCodeLabel" runat="server" Column="CustomersPartCode"><BaseClasses:LinkButton ID="CustomersPartCodeLabelButton" runat="server" Text="Customers Part Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="AmountLabel" runat="server" Column="Amount"><BaseClasses:LinkButton ID="AmountLabelButton" runat="server" Text="Amount" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitLabel" runat="server" Column="Unit"><BaseClasses:LinkButton ID="UnitLabelButton" runat="server" Text="Unit" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server" Column="Priority"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectionPlanLabel" runat="server" Column="InspectionPlan"><BaseClasses:LinkButton ID="InspectionPlanLabelButton" runat="server" Text="Inspection Plan" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K1Label" runat="server" Column="K1"><BaseClasses:LinkButton ID="K1LabelButton" runat="server" Text="K1" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K2Label" runat="server" Column="K2"><BaseClasses:LinkButton ID="K2LabelButton" runat="server" Text="K2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K3Label" runat="server" Column="K3"><BaseClasses:LinkButton ID="K3LabelButton" runat="server" Text="K3" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RecordedByLabel" runat="server" Column="RecordedBy"><BaseClasses:LinkButton ID="RecordedByLabelButton" runat="server" Text="Recorded By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReportNoLabel" runat="server" Column="ReportNo"><BaseClasses:LinkButton ID="ReportNoLabelButton" runat="server" Text="Report No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StartingDateLabel" runat="server" Column="StartingDate"><BaseClasses:LinkButton ID="StartingDateLabelButton" runat="server" Text="Starting Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EndingDateLabel" runat="server" Column="EndingDate"><BaseClasses:LinkButton ID="EndingDateLabelButton" runat="server" Text="Ending Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectionAreaLabel" runat="server" Column="InspectionArea"><BaseClasses:LinkButton ID="InspectionAreaLabelButton" runat="server" Text="Inspection Area" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResultLabel" runat="server" Column="Result"><BaseClasses:LinkButton ID="ResultLabelButton" runat="server" Text="Result" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RejectedAmountLabel" runat="server" Column="RejectedAmount"><BaseClasses:LinkButton ID="RejectedAmountLabelButton" runat="server" Text="Rejected Amount" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectedLabel" runat="server" Column="Inspected"><BaseClasses:LinkButton ID="InspectedLabelButton" runat="server" Text="Inspected" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectedByLabel" runat="server" Column="InspectedBy"><BaseClasses:LinkButton ID="InspectedByLabelButton" runat="server" Text="Inspected By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResponsibilityLabel" runat="server" Column="Responsibility"><BaseClasses:LinkButton ID="ResponsibilityLabelButton" runat="server" Text="Responsibility" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="QualityInspectionsTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:QualityInspectionsTableControlRecordControl ID="QualityInspectionsTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="EntryNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ArrivingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Type" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OrderNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DocumentDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="BusinessTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="LotNumber" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomersPartCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Amount" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Unit" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectionPlan" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K1" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K3" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RecordedBy" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ReportNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StartingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EndingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectionArea" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Result" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RejectedAmount" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Inspected" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectedBy" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Responsibility" runat="server" /></td>
        </tr></Sel:QualityInspectionsTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:QualityInspectionsTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
