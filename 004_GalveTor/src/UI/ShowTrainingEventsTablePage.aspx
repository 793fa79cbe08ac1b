<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowTrainingEventsTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowTrainingEventsTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Training Events</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" Visible="false" />
  <uc:Header ID="PageHeader" runat="server" />
  <uc:Menu ID="Menu" runat="server" />
  <Sel:TrainingEventsTableControl ID="TrainingEventsTableControl" runat="server" Table="GalveTor.Business.TrainingEventsView">
    <h2 class="tableTitle"><BaseClasses:Image ID="TrainingEventsTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="TrainingEventsTableTitle" runat="server" Text="Training Events" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="TrainingEventsSearchArea" runat="server"><BaseClasses:TextBox ID="TrainingEventsSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="TrainingEventsSearchButton" runat="server" Text="Search" /></div>
    <div class="filters"><BaseClasses:Literal ID="EventTitleLabel" runat="server" Text="Event Title" />: <BaseClasses:FieldValueFilterControl ID="EventTitleFilter" runat="server" Column="EventTitle"><BaseClasses:DropDownList ID="EventTitleFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="CourseName1Label" runat="server" Text="Course Name" />: <BaseClasses:FieldValueFilterControl ID="CourseNameFilter" runat="server" Column="CourseName"><BaseClasses:DropDownList ID="CourseNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; <BaseClasses:Literal ID="Status1Label" runat="server" Text="Status" />: <BaseClasses:FieldValueFilterControl ID="StatusFilter" runat="server" Column="Status"><BaseClasses:DropDownList ID="StatusFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Type Description: <BaseClasses:FieldValueFilterControl ID="TypeDescriptionFilter" runat="server" Column="TypeDescription"><BaseClasses:DropDownList ID="TypeDescriptionFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Category: <BaseClasses:FieldValueFilterControl ID="CategoryFilter" runat="server" Column="Category"><BaseClasses:DropDownList ID="CategoryFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> &nbsp; Instructor Name: <BaseClasses:FieldValueFilterControl ID="InstructorNameFilter" runat="server" Column="InstructorName"><BaseClasses:DropDownList ID="InstructorNameFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></div>
    <div class="buttons"><uc:ThemeButton ID="TrainingEventsExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="TrainingEventsPagination" runat="server" /> Items: <BaseClasses:PagingControl ID="TrainingEventsTotalItems" runat="server"><BaseClasses:Label ID="TrainingEventsTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="EventNoLabel1" runat="server" Column="EventNo"><BaseClasses:LinkButton ID="EventNoLabel1Button" runat="server" Text="Event No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EventTitleLabel1" runat="server" Column="EventTitle"><BaseClasses:LinkButton ID="EventTitleLabel1Button" runat="server" Text="Event Title" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CourseCodeLabel" runat="server" Column="CourseCode"><BaseClasses:LinkButton ID="CourseCodeLabelButton" runat="server" Text="Course Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CourseNameLabel" runat="server" Column="CourseName"><BaseClasses:LinkButton ID="CourseNameLabelButton" runat="server" Text="Course Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TypeDescriptionLabel" runat="server" Column="TypeDescription"><BaseClasses:LinkButton ID="TypeDescriptionLabelButton" runat="server" Text="Type Description" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CategoryLabel" runat="server" Column="Category"><BaseClasses:LinkButton ID="CategoryLabelButton" runat="server" Text="Category" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RefStandardLabel" runat="server" Column="RefStandard"><BaseClasses:LinkButton ID="RefStandardLabelButton" runat="server" Text="Ref Standard" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="RefAuditLabel" runat="server" Column="RefAudit"><BaseClasses:LinkButton ID="RefAuditLabelButton" runat="server" Text="Ref Audit" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="InstructorNameLabel" runat="server" Column="InstructorName"><BaseClasses:LinkButton ID="InstructorNameLabelButton" runat="server" Text="Instructor Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ScheduledStartDateLabel" runat="server" Column="ScheduledStartDate"><BaseClasses:LinkButton ID="ScheduledStartDateLabelButton" runat="server" Text="Scheduled Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ScheduledEndDateLabel" runat="server" Column="ScheduledEndDate"><BaseClasses:LinkButton ID="ScheduledEndDateLabelButton" runat="server" Text="Scheduled End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ActualStartDateLabel" runat="server" Column="ActualStartDate"><BaseClasses:LinkButton ID="ActualStartDateLabelButton" runat="server" Text="Actual Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ActualEndDateLabel" runat="server" Column="ActualEndDate"><BaseClasses:LinkButton ID="ActualEndDateLabelButton" runat="server" Text="Actual End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StatusLabel" runat="server" Column="Status"><BaseClasses:LinkButton ID="StatusLabelButton" runat="server" Text="Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BudgetCostLabel" runat="server" Column="BudgetCost"><BaseClasses:LinkButton ID="BudgetCostLabelButton" runat="server" Text="Budget Cost" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ActualCostLabel" runat="server" Column="ActualCost"><BaseClasses:LinkButton ID="ActualCostLabelButton" runat="server" Text="Actual Cost" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="TrainingEventsTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:TrainingEventsTableControlRecordControl ID="TrainingEventsTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="EventNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EventTitle" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CourseCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CourseName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="TypeDescription" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Category" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RefStandard" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="RefAudit" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="InstructorName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ScheduledStartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ScheduledEndDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ActualStartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ActualEndDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Status" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="BudgetCost" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="ActualCost" runat="server" /></td>
        </tr></Sel:TrainingEventsTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:TrainingEventsTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
