<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowQualityReturnsTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowQualityReturnsTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Quality Returns</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:QualityReturnsTableControl ID="QualityReturnsTableControl" runat="server" Table="GalveTor.Business.QualityReturnsView">
    <h2 class="tableTitle"><BaseClasses:Image ID="QualityReturnsTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="QualityReturnsTableTitle" runat="server" Text="Quality Returns" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="QualityReturnsSearchArea" runat="server"><BaseClasses:TextBox ID="QualityReturnsSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="QualityReturnsSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="ReturnNoLabel" runat="server" Text="Return No" />: <BaseClasses:FieldValueFilterControl ID="ReturnNoFilter" runat="server" Column="ReturnNo"><BaseClasses:DropDownList ID="ReturnNoFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="PartNoLabel" runat="server" Text="Part No" />: <BaseClasses:FieldValueFilterControl ID="PartNoFilter" runat="server" Column="PartNo"><BaseClasses:DropDownList ID="PartNoFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="Source1Label" runat="server" Text="Source" />: <BaseClasses:FieldValueFilterControl ID="SourceFilter" runat="server" Column="Source"><BaseClasses:DropDownList ID="SourceFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="QualityReturnsExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="QualityReturnsPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="QualityReturnsTotalItems" runat="server"><BaseClasses:Label ID="QualityReturnsTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="ReturnNoLabel1" runat="server" Column="ReturnNo"><BaseClasses:LinkButton ID="ReturnNoLabel1Button" runat="server" Text="Return No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReturnDateLabel" runat="server" Column="ReturnDate"><BaseClasses:LinkButton ID="ReturnDateLabelButton" runat="server" Text="Return Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SourceLabel" runat="server" Column="Source"><BaseClasses:LinkButton ID="SourceLabelButton" runat="server" Text="Source" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartNoLabel1" runat="server" Column="PartNo"><BaseClasses:LinkButton ID="PartNoLabel1Button" runat="server" Text="Part No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PartNameLabel" runat="server" Column="PartName"><BaseClasses:LinkButton ID="PartNameLabelButton" runat="server" Text="Part Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CustomersPartCodeLabel" runat="server" Column="CustomersPartCode"><BaseClasses:LinkButton ID="CustomersPartCodeLabelButton" runat="server" Text="Customers Part Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="AmountLabel" runat="server" Column="Amount"><BaseClasses:LinkButton ID="AmountLabelButton" runat="server" Text="Amount" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="UnitLabel" runat="server" Column="Unit"><BaseClasses:LinkButton ID="UnitLabelButton" runat="server" Text="Unit" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BusinessTitleLabel" runat="server" Column="BusinessTitle"><BaseClasses:LinkButton ID="BusinessTitleLabelButton" runat="server" Text="Business Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ArrivingDateLabel" runat="server" Column="ArrivingDate"><BaseClasses:LinkButton ID="ArrivingDateLabelButton" runat="server" Text="Arriving Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EntryNoLabel" runat="server" Column="EntryNo"><BaseClasses:LinkButton ID="EntryNoLabelButton" runat="server" Text="Entry No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeLabel" runat="server" Column="Type"><BaseClasses:LinkButton ID="TypeLabelButton" runat="server" Text="Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PriorityLabel" runat="server" Column="Priority"><BaseClasses:LinkButton ID="PriorityLabelButton" runat="server" Text="Priority" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ReportNoLabel" runat="server" Column="ReportNo"><BaseClasses:LinkButton ID="ReportNoLabelButton" runat="server" Text="Report No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OrderNoLabel" runat="server" Column="OrderNo"><BaseClasses:LinkButton ID="OrderNoLabelButton" runat="server" Text="Order No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CARNoLabel" runat="server" Column="CARNo"><BaseClasses:LinkButton ID="CARNoLabelButton" runat="server" Text="CAR No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="LotNumberLabel" runat="server" Column="LotNumber"><BaseClasses:LinkButton ID="LotNumberLabelButton" runat="server" Text="Lot Number" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentNameLabel" runat="server" Column="DepartmentName"><BaseClasses:LinkButton ID="DepartmentNameLabelButton" runat="server" Text="Department Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectionPlanLabel" runat="server" Column="InspectionPlan"><BaseClasses:LinkButton ID="InspectionPlanLabelButton" runat="server" Text="Inspection Plan" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K1Label" runat="server" Column="K1"><BaseClasses:LinkButton ID="K1LabelButton" runat="server" Text="K1" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K2Label" runat="server" Column="K2"><BaseClasses:LinkButton ID="K2LabelButton" runat="server" Text="K2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="K3Label" runat="server" Column="K3"><BaseClasses:LinkButton ID="K3LabelButton" runat="server" Text="K3" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InspectedByLabel" runat="server" Column="InspectedBy"><BaseClasses:LinkButton ID="InspectedByLabelButton" runat="server" Text="Inspected By" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ResultLabel" runat="server" Column="Result"><BaseClasses:LinkButton ID="ResultLabelButton" runat="server" Text="Result" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="QualityReturnsTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:QualityReturnsTableControlRecordControl ID="QualityReturnsTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="ReturnNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ReturnDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Source" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PartName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CustomersPartCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Amount" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Unit" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="BusinessTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ArrivingDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EntryNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Type" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Priority" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ReportNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OrderNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CARNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="LotNumber" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DepartmentName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectionPlan" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K1" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="K3" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InspectedBy" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Result" runat="server" /></td>
        </tr></Sel:QualityReturnsTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:QualityReturnsTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
