<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowEmployeePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowEmployeePage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Employee</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:EmployeeRecordControl ID="EmployeeRecordControl" runat="server" Table="GalveTor.Business.EmployeeTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="EmployeeDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EmployeeDialogTitle" runat="server" Text="Employee" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EmployeeNoLabel" runat="server" Text="Employee No" /></td><td><BaseClasses:FieldValueLiteral ID="EmployeeNo" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="FullNameLabel" runat="server" Text="Full Name" /></td><td><BaseClasses:FieldValueLiteral ID="FullName" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="HireStartDateLabel" runat="server" Text="Hire Start Date" /></td><td><BaseClasses:FieldValueLiteral ID="HireStartDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="HireEndDateLabel" runat="server" Text="Hire End Date" /></td><td><BaseClasses:FieldValueLiteral ID="HireEndDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SocialSecurityNoLabel" runat="server" Text="Social Security No" /></td><td><BaseClasses:FieldValueLiteral ID="SocialSecurityNo" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="DriverLicenseNoLabel" runat="server" Text="Driver License No" /></td><td><BaseClasses:FieldValueLiteral ID="DriverLicenseNo" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="HealthCareNoLabel" runat="server" Text="Health Care No" /></td><td><BaseClasses:FieldValueLiteral ID="HealthCareNo" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CurrentPositionIDLabel" runat="server" Text="Current Position ID" /></td><td><BaseClasses:FieldValueLiteral ID="CurrentPositionID" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="WageTypeLabel" runat="server" Text="Wage Type" /></td><td><BaseClasses:FieldValueLiteral ID="WageType" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="DepartmentCodeLabel" runat="server" Text="Department Code" /></td><td><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="NotesLabel" runat="server" Text="Notes" /></td><td><BaseClasses:FieldValueTextBox ID="Notes" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="NotesRequiredFieldValidator" runat="server" ControlToValidate="Notes" ErrorMessage="Notes is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="NotesTextBoxMaxLengthValidator" runat="server" ControlToValidate="Notes" ErrorMessage="Notes is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="NotesFieldValueValidator" runat="server" ControlToValidate="Notes" ErrorMessage="Notes: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="NotesRecordControlCustomValidator" runat="server" ErrorMessage="Notes is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="NotesCustomValidator" runat="server" ErrorMessage="Notes is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="MaritalStatusLabel" runat="server" Text="Marital Status" /></td><td><BaseClasses:FieldValueLiteral ID="MaritalStatus" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="GenderLabel" runat="server" Text="Gender" /></td><td><BaseClasses:FieldValueLiteral ID="Gender" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="BloodTypeLabel" runat="server" Text="Blood Type" /></td><td><BaseClasses:FieldValueLiteral ID="BloodType" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="BirthDateLabel" runat="server" Text="Birth Date" /></td><td><BaseClasses:FieldValueLiteral ID="BirthDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="HobbysLabel" runat="server" Text="Hobbys" /></td><td><BaseClasses:FieldValueLiteral ID="Hobbys" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="StreetLabel" runat="server" Text="Street" /></td><td><BaseClasses:FieldValueLiteral ID="Street" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ApartmentLabel" runat="server" Text="Apartment" /></td><td><BaseClasses:FieldValueLiteral ID="Apartment" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CityLabel" runat="server" Text="City" /></td><td><BaseClasses:FieldValueLiteral ID="City" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="StateLabel" runat="server" Text="State" /></td><td><BaseClasses:FieldValueLiteral ID="State" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CountryLabel" runat="server" Text="Country" /></td><td><BaseClasses:FieldValueLiteral ID="Country" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ZipLabel" runat="server" Text="Zip" /></td><td><BaseClasses:FieldValueLiteral ID="Zip" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="OfficePhoneLabel" runat="server" Text="Office Phone" /></td><td><BaseClasses:FieldValueLiteral ID="OfficePhone" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="PhoneExtLabel" runat="server" Text="Phone Ext" /></td><td><BaseClasses:FieldValueLiteral ID="PhoneExt" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="HomePhoneLabel" runat="server" Text="Home Phone" /></td><td><BaseClasses:FieldValueLiteral ID="HomePhone" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CellPhoneLabel" runat="server" Text="Cell Phone" /></td><td><BaseClasses:FieldValueLiteral ID="CellPhone" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EMailLabel" runat="server" Text="E Mail" /></td><td><BaseClasses:FieldValueLiteral ID="EMail" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EmergencyContactNameLabel" runat="server" Text="Emergency Contact Name" /></td><td><BaseClasses:FieldValueLiteral ID="EmergencyContactName" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EmergencyPhone1Label" runat="server" Text="Emergency Phone1" /></td><td><BaseClasses:FieldValueLiteral ID="EmergencyPhone1" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EmergencyPhone2Label" runat="server" Text="Emergency Phone2" /></td><td><BaseClasses:FieldValueLiteral ID="EmergencyPhone2" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="EmergencyNoteLabel" runat="server" Text="Emergency Note" /></td><td><BaseClasses:FieldValueTextBox ID="EmergencyNote" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="EmergencyNoteRequiredFieldValidator" runat="server" ControlToValidate="EmergencyNote" ErrorMessage="Emergency Note is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="EmergencyNoteTextBoxMaxLengthValidator" runat="server" ControlToValidate="EmergencyNote" ErrorMessage="Emergency Note is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="EmergencyNoteFieldValueValidator" runat="server" ControlToValidate="EmergencyNote" ErrorMessage="Emergency Note: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="EmergencyNoteRecordControlCustomValidator" runat="server" ErrorMessage="Emergency Note is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="EmergencyNoteCustomValidator" runat="server" ErrorMessage="Emergency Note is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="MedicalInformationLabel" runat="server" Text="Medical Information" /></td><td><BaseClasses:FieldValueTextBox ID="MedicalInformation" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="MedicalInformationRequiredFieldValidator" runat="server" ControlToValidate="MedicalInformation" ErrorMessage="Medical Information is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="MedicalInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="MedicalInformation" ErrorMessage="Medical Information is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="MedicalInformationFieldValueValidator" runat="server" ControlToValidate="MedicalInformation" ErrorMessage="Medical Information: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="MedicalInformationRecordControlCustomValidator" runat="server" ErrorMessage="Medical Information is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="MedicalInformationCustomValidator" runat="server" ErrorMessage="Medical Information is not valid." Text="*" Display="Dynamic" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="OtherInformationLabel" runat="server" Text="Other Information" /></td><td><BaseClasses:FieldValueTextBox ID="OtherInformation" runat="server" TextMode="MultiLine" Rows="4" Columns="50" /> <BaseClasses:RequiredFieldValidator ID="OtherInformationRequiredFieldValidator" runat="server" ControlToValidate="OtherInformation" ErrorMessage="Other Information is required." Text="*" Display="Dynamic" Enabled="false" /> <BaseClasses:TextBoxMaxLengthValidator ID="OtherInformationTextBoxMaxLengthValidator" runat="server" ControlToValidate="OtherInformation" ErrorMessage="Other Information is too long." Text="*" Display="Dynamic" /> <BaseClasses:FieldValueValidator ID="OtherInformationFieldValueValidator" runat="server" ControlToValidate="OtherInformation" ErrorMessage="Other Information: enter a valid value." Text="*" Display="Dynamic" /> <BaseClasses:RecordControlCustomValidator ID="OtherInformationRecordControlCustomValidator" runat="server" ErrorMessage="Other Information is not valid." Text="*" Display="Dynamic" /> <BaseClasses:CustomValidator ID="OtherInformationCustomValidator" runat="server" ErrorMessage="Other Information is not valid." Text="*" Display="Dynamic" /></td></tr>
    </table>
  </Sel:EmployeeRecordControl>
  <Sel:EmployeePositionTableControl ID="EmployeePositionTableControl" runat="server" Table="GalveTor.Business.EmployeePositionTable" ParentRecordControl="EmployeeRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="EmployeePositionTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EmployeePositionTableTitle" runat="server" Text="Employee Position" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="EmployeePositionTotalItems" runat="server"><BaseClasses:Label ID="EmployeePositionTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="PositionIDLabel1" runat="server" Column="PositionID"><BaseClasses:LinkButton ID="PositionIDLabel1Button" runat="server" Text="Position" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="StartDateLabel" runat="server" Column="StartDate"><BaseClasses:LinkButton ID="StartDateLabelButton" runat="server" Text="Start Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="EndDateLabel1" runat="server" Column="EndDate"><BaseClasses:LinkButton ID="EndDateLabel1Button" runat="server" Text="End Date" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="NoteLabel" runat="server" Column="Note"><BaseClasses:LinkButton ID="NoteLabelButton" runat="server" Text="Note" /></BaseClasses:FieldSortControl></th></tr>
      <BaseClasses:RecordRepeater ID="EmployeePositionTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EmployeePositionTableControlRecordControl ID="EmployeePositionTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="PositionID" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="StartDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="EndDate" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Note" runat="server" /></td>
        </tr></Sel:EmployeePositionTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EmployeePositionTableControl>
  <Sel:EmployeeExperianceTableControl ID="EmployeeExperianceTableControl" runat="server" Table="GalveTor.Business.EmployeeExperianceTable" ParentRecordControl="EmployeeRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="EmployeeExperianceTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EmployeeExperianceTableTitle" runat="server" Text="Employee Experiance" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="EmployeeExperianceTotalItems" runat="server"><BaseClasses:Label ID="EmployeeExperianceTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th><BaseClasses:FieldSortControl ID="Date1Label" runat="server" Column="Date1"><BaseClasses:LinkButton ID="Date1LabelButton" runat="server" Text="Date1" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="Date2Label1" runat="server" Column="Date2"><BaseClasses:LinkButton ID="Date2Label1Button" runat="server" Text="Date2" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="ExperianceLabel1" runat="server" Column="Experiance"><BaseClasses:LinkButton ID="ExperianceLabel1Button" runat="server" Text="Experiance" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationLabel" runat="server" Text="Explanation" /></th></tr>
      <BaseClasses:RecordRepeater ID="EmployeeExperianceTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EmployeeExperianceTableControlRecordControl ID="EmployeeExperianceTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="Date1" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Date2" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Experiance" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanation" runat="server" /></td>
        </tr></Sel:EmployeeExperianceTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EmployeeExperianceTableControl>
  <Sel:EmployeeEducationTableControl ID="EmployeeEducationTableControl" runat="server" Table="GalveTor.Business.EmployeeEducationTable" ParentRecordControl="EmployeeRecordControl">
    <h2 class="tableTitle"><BaseClasses:Image ID="EmployeeEducationTableIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="EmployeeEducationTableTitle" runat="server" Text="Employee Education" /></h2>
    <div class="pager"> Items: <BaseClasses:PagingControl ID="EmployeeEducationTotalItems" runat="server"><BaseClasses:Label ID="EmployeeEducationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
    <div class="sortBy"><BaseClasses:FieldSortControl ID="Date1Label1" runat="server" Column="Date1"><BaseClasses:LinkButton ID="Date1Label1Button" runat="server" Text="Date 1" /></BaseClasses:FieldSortControl> <BaseClasses:FieldSortControl ID="Date2Label3" runat="server" Column="Date2"><BaseClasses:LinkButton ID="Date2Label3Button" runat="server" Text="Date 2" /></BaseClasses:FieldSortControl></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <tr><th>Date11</th><th>Date21</th><th><BaseClasses:FieldSortControl ID="EducationLabel1" runat="server" Column="Education"><BaseClasses:LinkButton ID="EducationLabel1Button" runat="server" Text="Education" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="ExplanationLabel1" runat="server" Text="Explanation" /></th></tr>
      <BaseClasses:RecordRepeater ID="EmployeeEducationTableControlRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:EmployeeEducationTableControlRecordControl ID="EmployeeEducationTableControlRecordControl" runat="server"><tr>
          <td><BaseClasses:FieldValueLiteral ID="Date11" runat="server" Column="Date1" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Date21" runat="server" Column="Date2" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Education" runat="server" /></td>
          <td><BaseClasses:FieldValueLiteral ID="Explanation3" runat="server" Column="Explanation" /></td>
        </tr></Sel:EmployeeEducationTableControlRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:EmployeeEducationTableControl>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
