<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowEmployeeTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowEmployeeTablePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Employee List</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:EmployeeTableControl ID="EmployeeTableControl" runat="server" Table="GalveTor.Business.EmployeeTable">
    <h2 class="tableTitle"><BaseClasses:Image ID="EmployeeTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EmployeeTableTitle" runat="server" Text="Employee" /></h2>
    <div class="search">Search: <BaseClasses:SearchTextControl ID="EmployeeSearchArea" runat="server"><BaseClasses:TextBox ID="EmployeeSearchAreaTextBox" runat="server" Columns="30" /></BaseClasses:SearchTextControl> <uc:ThemeButton ID="EmployeeSearchButton" runat="server" Text="Search" /></div>
    <div class="buttons"><uc:ThemeButton ID="EmployeeNewButton" runat="server" Text="New" RedirectUrl="AddEmployeePage.aspx" /> <uc:ThemeButton ID="EmployeeEditButton" runat="server" Text="Edit" RedirectUrl="EditEmployeePage.aspx?Key={0}" /> <uc:ThemeButton ID="EmployeeDeleteButton" runat="server" Text="Delete" /> <uc:ThemeButton ID="EmployeeExportButton" runat="server" Text="Export" /></div>
    <div class="pager"><uc:Pagination ID="EmployeePagination" runat="server" /> Items: <BaseClasses:PagingControl ID="EmployeeTotalItems" runat="server"><BaseClasses:Label ID="EmployeeTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th></th><th><BaseClasses:FieldSortControl ID="EmployeeNoLabel" runat="server" Column="EmployeeNo"><BaseClasses:LinkButton ID="EmployeeNoLabelButton" runat="server" Text="Employee No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="FullNameLabel1" runat="server" Column="FullName"><BaseClasses:LinkButton ID="FullNameLabel1Button" runat="server" Text="Full Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="HireStartDateLabel1" runat="server" Column="HireStartDate"><BaseClasses:LinkButton ID="HireStartDateLabel1Button" runat="server" Text="Hire Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="HireEndDateLabel" runat="server" Column="HireEndDate"><BaseClasses:LinkButton ID="HireEndDateLabelButton" runat="server" Text="Hire End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="SocialSecurityNoLabel" runat="server" Column="SocialSecurityNo"><BaseClasses:LinkButton ID="SocialSecurityNoLabelButton" runat="server" Text="Social Security No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DriverLicenseNoLabel" runat="server" Column="DriverLicenseNo"><BaseClasses:LinkButton ID="DriverLicenseNoLabelButton" runat="server" Text="Driver License No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="HealthCareNoLabel" runat="server" Column="HealthCareNo"><BaseClasses:LinkButton ID="HealthCareNoLabelButton" runat="server" Text="Health Care No" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CurrentPositionIDLabel" runat="server" Column="CurrentPositionID"><BaseClasses:LinkButton ID="CurrentPositionIDLabelButton" runat="server" Text="Current Position ID" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="WageTypeLabel" runat="server" Column="WageType"><BaseClasses:LinkButton ID="WageTypeLabelButton" runat="server" Text="Wage Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DepartmentCodeLabel" runat="server" Column="DepartmentCode"><BaseClasses:LinkButton ID="DepartmentCodeLabelButton" runat="server" Text="Department Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></th><th><BaseClasses:FieldSortControl ID="MaritalStatusLabel" runat="server" Column="MaritalStatus"><BaseClasses:LinkButton ID="MaritalStatusLabelButton" runat="server" Text="Marital Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="GenderLabel" runat="server" Column="Gender"><BaseClasses:LinkButton ID="GenderLabelButton" runat="server" Text="Gender" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BloodTypeLabel" runat="server" Column="BloodType"><BaseClasses:LinkButton ID="BloodTypeLabelButton" runat="server" Text="Blood Type" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BirthDateLabel" runat="server" Column="BirthDate"><BaseClasses:LinkButton ID="BirthDateLabelButton" runat="server" Text="Birth Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="HobbysLabel" runat="server" Text="Hobbys" /></th><th><BaseClasses:FieldSortControl ID="StreetLabel" runat="server" Column="Street"><BaseClasses:LinkButton ID="StreetLabelButton" runat="server" Text="Street" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ApartmentLabel" runat="server" Column="Apartment"><BaseClasses:LinkButton ID="ApartmentLabelButton" runat="server" Text="Apartment" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CityLabel" runat="server" Column="City"><BaseClasses:LinkButton ID="CityLabelButton" runat="server" Text="City" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StateLabel" runat="server" Column="State"><BaseClasses:LinkButton ID="StateLabelButton" runat="server" Text="State" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CountryLabel" runat="server" Column="Country"><BaseClasses:LinkButton ID="CountryLabelButton" runat="server" Text="Country" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ZipLabel" runat="server" Column="Zip"><BaseClasses:LinkButton ID="ZipLabelButton" runat="server" Text="Zip" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="OfficePhoneLabel" runat="server" Column="OfficePhone"><BaseClasses:LinkButton ID="OfficePhoneLabelButton" runat="server" Text="Office Phone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="PhoneExtLabel" runat="server" Column="PhoneExt"><BaseClasses:LinkButton ID="PhoneExtLabelButton" runat="server" Text="Phone Ext" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="HomePhoneLabel" runat="server" Column="HomePhone"><BaseClasses:LinkButton ID="HomePhoneLabelButton" runat="server" Text="Home Phone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="CellPhoneLabel" runat="server" Column="CellPhone"><BaseClasses:LinkButton ID="CellPhoneLabelButton" runat="server" Text="Cell Phone" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EMailLabel" runat="server" Column="EMail"><BaseClasses:LinkButton ID="EMailLabelButton" runat="server" Text="E Mail" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EmergencyContactNameLabel" runat="server" Column="EmergencyContactName"><BaseClasses:LinkButton ID="EmergencyContactNameLabelButton" runat="server" Text="Emergency Contact Name" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EmergencyPhone1Label" runat="server" Column="EmergencyPhone1"><BaseClasses:LinkButton ID="EmergencyPhone1LabelButton" runat="server" Text="Emergency Phone1" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EmergencyPhone2Label" runat="server" Column="EmergencyPhone2"><BaseClasses:LinkButton ID="EmergencyPhone2LabelButton" runat="server" Text="Emergency Phone2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="EmergencyNoteLabel" runat="server" Text="Emergency Note" /></th><th><BaseClasses:Literal ID="Explanation1Label" runat="server" Text="Explanation1" /></th><th><BaseClasses:Literal ID="Explanation2Label" runat="server" Text="Explanation2" /></th><th><BaseClasses:Literal ID="MedicalInformationLabel" runat="server" Text="Medical Information" /></th><th><BaseClasses:Literal ID="OtherInformationLabel" runat="server" Text="Other Information" /></th></tr>
      <BaseClasses:RecordRepeater ID="EmployeeTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EmployeeTableControlRecordControl ID="EmployeeTableControlRecordControl" runat="server"><tr><td><BaseClasses:ImageButton ID="EmployeeRecordRowEditButton" runat="server" AlternateText="Edit" ToolTip="Edit" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EEdit%3C/text%3E%3C/svg%3E" RedirectUrl="EditEmployeePage.aspx?Key={0}" /> <BaseClasses:ImageButton ID="EmployeeRecordRowViewButton" runat="server" AlternateText="View" ToolTip="View" ImageUrl="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='32' height='16'%3E%3Ctext x='1' y='12' font-family='sans-serif' font-size='12' fill='%230645ad'%3EView%3C/text%3E%3C/svg%3E" RedirectUrl="ShowEmployeePage.aspx?Key={0}" /> <BaseClasses:TableControlRadioButton ID="EmployeeRecordRowSelection" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EmployeeNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="FullName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="HireStartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="HireEndDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="SocialSecurityNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DriverLicenseNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="HealthCareNo" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CurrentPositionID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="WageType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Notes" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="MaritalStatus" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Gender" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="BloodType" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="BirthDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Hobbys" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Street" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Apartment" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="City" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="State" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Country" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Zip" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OfficePhone" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="PhoneExt" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="HomePhone" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="CellPhone" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EMail" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EmergencyContactName" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EmergencyPhone1" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EmergencyPhone2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EmergencyNote" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanation1" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanation2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="MedicalInformation" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="OtherInformation" runat="server" /></td>
        </tr></Sel:EmployeeTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EmployeeTableControl>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
