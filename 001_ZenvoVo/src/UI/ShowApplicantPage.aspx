<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowApplicantPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowApplicantPage" Namespace="ZenvoVo.UI.Controls.ShowApplicantPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Applicant</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowApplicantPage:ApplicantRecordControl ID="ApplicantRecordControl" runat="server" Table="ZenvoVo.Business.ApplicantTable">
<h2><BaseClasses:Literal ID="ApplicantDialogTitle" runat="server" Text="Show Applicant" /></h2>
<table class="dialog">
<tr><td class="fieldLabel">Photo</td><td class="field"><BaseClasses:FieldValueImage ID="Image" runat="server" Column="Photo" /></td></tr>
<tr><td class="fieldLabel">Full Name</td><td class="field"><BaseClasses:FieldValueLiteral ID="NameFirst" runat="server" Column="FullName" /></td></tr>
<tr><td class="fieldLabel">Job Code</td><td class="field"><BaseClasses:FieldValueLiteral ID="JobName" runat="server" Column="JobCode" /></td></tr>
<tr><td class="fieldLabel">Street</td><td class="field"><BaseClasses:FieldValueLiteral ID="AddressStreet" runat="server" Column="Street" /></td></tr>
<tr><td class="fieldLabel">City</td><td class="field"><BaseClasses:FieldValueLiteral ID="AddressCity" runat="server" Column="City" /></td></tr>
<tr><td class="fieldLabel">State</td><td class="field"><BaseClasses:FieldValueLiteral ID="AddressState" runat="server" Column="State" /></td></tr>
<tr><td class="fieldLabel">Zip</td><td class="field"><BaseClasses:FieldValueLiteral ID="AddressZipCode" runat="server" Column="Zip" /></td></tr>
<tr><td class="fieldLabel">Home Phone</td><td class="field"><BaseClasses:FieldValueLiteral ID="Phone1" runat="server" Column="HomePhone" /></td></tr>
<tr><td class="fieldLabel">Cell Phone</td><td class="field"><BaseClasses:FieldValueLiteral ID="Phone2" runat="server" Column="CellPhone" /></td></tr>
<tr><td class="fieldLabel">E Mail</td><td class="field"><BaseClasses:FieldValueLiteral ID="email" runat="server" Column="EMail" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="ReferenceLabel" runat="server" Text="Reference" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Reference" runat="server" Column="Reference" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="RecruiterCodeLabel" runat="server" Text="Recruiter Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="RecruiterCode" runat="server" Column="RecruiterCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="ObjectiveLabel" runat="server" Text="Objective" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Objective" runat="server" Column="Objective" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="MaritalStatusLabel" runat="server" Text="Marital Status" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="MaritalStatus" runat="server" Column="MaritalStatus" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="GenderLabel" runat="server" Text="Gender" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Gender" runat="server" Column="Gender" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="BirthDateLabel" runat="server" Text="Birth Date" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="BirthDate" runat="server" Column="BirthDate" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="OtherInformationLabel" runat="server" Text="Other Information" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="OtherInformation" runat="server" Column="OtherInformation" /></td></tr>
</table>
</ZvShowApplicantPage:ApplicantRecordControl>
<ZvShowApplicantPage:ApplicantEducationTableControl ID="ApplicantEducationTableControl" runat="server" Table="ZenvoVo.Business.ApplicantEducationTable" ParentRecordControl="ApplicantRecordControl">
<h2><BaseClasses:Literal ID="ApplicantEducationTableTitle" runat="server" Text="Applicant Education" /></h2>
<div class="search"></div>
<div class="filters"></div>
<div class="buttons"></div>
<table class="list">
<tr><th></th><th><BaseClasses:Literal ID="Date1Label" runat="server" Text="Date 1" /></th><th><BaseClasses:Literal ID="Date2Label1" runat="server" Text="Date 2" /></th><th><BaseClasses:Literal ID="EducationLabel1" runat="server" Text="Education" /></th><th><BaseClasses:Literal ID="ExplanationLabel" runat="server" Text="Explanation" /></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantEducationTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowApplicantPage:ApplicantEducationTableControlRecordControl ID="ApplicantEducationTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantEducationRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Date11" runat="server" Column="Date1" /></td><td><BaseClasses:FieldValueLiteral ID="Date2" runat="server" Column="Date2" /></td><td><BaseClasses:FieldValueLiteral ID="Education" runat="server" Column="Education" /></td><td><BaseClasses:FieldValueLiteral ID="Explanation" runat="server" Column="Explanation" /></td></tr></ZvShowApplicantPage:ApplicantEducationTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantEducationTotalItems" runat="server"><BaseClasses:Label ID="ApplicantEducationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
</ZvShowApplicantPage:ApplicantEducationTableControl>
<ZvShowApplicantPage:ApplicantExperianceTableControl ID="ApplicantExperianceTableControl" runat="server" Table="ZenvoVo.Business.ApplicantExperianceTable" ParentRecordControl="ApplicantRecordControl">
<h2><BaseClasses:Literal ID="ApplicantExperianceTableTitle" runat="server" Text="Applicant Experiance" /></h2>
<div class="search"></div>
<div class="filters"></div>
<div class="buttons"></div>
<table class="list">
<tr><th></th><th><BaseClasses:Literal ID="Date1Label1" runat="server" Text="Date 1" /></th><th><BaseClasses:Literal ID="Date2Label3" runat="server" Text="Date 2" /></th><th><BaseClasses:Literal ID="ExperianceLabel1" runat="server" Text="Experiance" /></th><th><BaseClasses:Literal ID="ExplanationLabel1" runat="server" Text="Explanation" /></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantExperianceTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowApplicantPage:ApplicantExperianceTableControlRecordControl ID="ApplicantExperianceTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantExperianceRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Date12" runat="server" Column="Date1" /></td><td><BaseClasses:FieldValueLiteral ID="Date21" runat="server" Column="Date2" /></td><td><BaseClasses:FieldValueLiteral ID="Experiance" runat="server" Column="Experiance" /></td><td><BaseClasses:FieldValueLiteral ID="Explanation1" runat="server" Column="Explanation" /></td></tr></ZvShowApplicantPage:ApplicantExperianceTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantExperianceTotalItems" runat="server"><BaseClasses:Label ID="ApplicantExperianceTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
</ZvShowApplicantPage:ApplicantExperianceTableControl>
<ZvShowApplicantPage:ApplicantQualificationTableControl ID="ApplicantQualificationTableControl" runat="server" Table="ZenvoVo.Business.ApplicantQualificationTable" ParentRecordControl="ApplicantRecordControl">
<h2><BaseClasses:Literal ID="ApplicantQualificationTableTitle" runat="server" Text="Applicant Qualification" /></h2>
<div class="search"></div>
<div class="filters"></div>
<div class="buttons"></div>
<table class="list">
<tr><th></th><th><BaseClasses:Literal ID="QualificationCodeLabel1" runat="server" Text="Qualification Code" /></th><th><BaseClasses:Literal ID="DegreeLabel1" runat="server" Text="Degree" /></th><th><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantQualificationTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowApplicantPage:ApplicantQualificationTableControlRecordControl ID="ApplicantQualificationTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantQualificationRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="QualificationCode" runat="server" Column="QualificationCode" /></td><td><BaseClasses:FieldValueLiteral ID="Degree" runat="server" Column="Degree" /></td><td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" Column="Explanations" /></td></tr></ZvShowApplicantPage:ApplicantQualificationTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantQualificationTotalItems" runat="server"><BaseClasses:Label ID="ApplicantQualificationTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
</ZvShowApplicantPage:ApplicantQualificationTableControl>
<ZvShowApplicantPage:ApplicantReferenceTableControl ID="ApplicantReferenceTableControl" runat="server" Table="ZenvoVo.Business.ApplicantReferenceTable" ParentRecordControl="ApplicantRecordControl">
<h2><BaseClasses:Literal ID="ApplicantReferenceTableTitle" runat="server" Text="Applicant Reference" /></h2>
<div class="search"></div>
<div class="filters"></div>
<div class="buttons"></div>
<table class="list">
<tr><th></th><th><BaseClasses:Literal ID="NameLabel" runat="server" Text="Name" /></th><th><BaseClasses:Literal ID="TitleLabel1" runat="server" Text="Title" /></th><th><BaseClasses:Literal ID="CompanyLabel1" runat="server" Text="Company" /></th><th><BaseClasses:Literal ID="AddressLabel" runat="server" Text="Address" /></th><th><BaseClasses:Literal ID="PhoneLabel" runat="server" Text="Phone" /></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantReferenceTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowApplicantPage:ApplicantReferenceTableControlRecordControl ID="ApplicantReferenceTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantReferenceRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Name" runat="server" Column="Name" /></td><td><BaseClasses:FieldValueLiteral ID="Title" runat="server" Column="Title" /></td><td><BaseClasses:FieldValueLiteral ID="Company" runat="server" Column="Company" /></td><td><BaseClasses:FieldValueLiteral ID="Address" runat="server" Column="Address" /></td><td><BaseClasses:FieldValueLiteral ID="Phone" runat="server" Column="Phone" /></td></tr></ZvShowApplicantPage:ApplicantReferenceTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantReferenceTotalItems" runat="server"><BaseClasses:Label ID="ApplicantReferenceTotalItemsLabel" runat="server" /></BaseClasses:PagingControl></div>
</ZvShowApplicantPage:ApplicantReferenceTableControl>
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
