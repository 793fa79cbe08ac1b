<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowApplicantTablePage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowApplicantTablePage" Namespace="ZenvoVo.UI.Controls.ShowApplicantTablePage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Applicant Table</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowApplicantTablePage:ApplicantTableControl ID="ApplicantTableControl" runat="server" Table="ZenvoVo.Business.ApplicantTable">
<h2><BaseClasses:Literal ID="ApplicantTableTitle" runat="server" Text="Applicant" /></h2>
<div class="search"><BaseClasses:SearchTextControl ID="ApplicantSearchArea" runat="server"><BaseClasses:TextBox ID="ApplicantSearchAreaTextBox" runat="server" Columns="20" /></BaseClasses:SearchTextControl> <Gt:ThemeButton ID="ApplicantSearchButton" runat="server" Text="Search" /></div>
<div class="filters"><span class="filter"><BaseClasses:Literal ID="RecruiterCodeLabel" runat="server" Text="Recruiter Code" /> <BaseClasses:FieldValueFilterControl ID="RecruiterCodeFilter" runat="server" Column="RecruiterCode"><BaseClasses:DropDownList ID="RecruiterCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span> <span class="filter"><BaseClasses:Literal ID="JobCodeLabel" runat="server" Text="Job Code" /> <BaseClasses:FieldValueFilterControl ID="JobCodeFilter" runat="server" Column="JobCode"><BaseClasses:DropDownList ID="JobCodeFilterDropDownList" runat="server" AutoPostBack="true" /></BaseClasses:FieldValueFilterControl></span></div>
<div class="buttons"></div>
<table class="list">
<tr><th></th><th>Photo</th><th>Full Name</th><th>Street</th><th>City</th><th>State</th><th>Zip</th><th>Home Phone</th><th>Cell Phone</th><th>E Mail</th><th><BaseClasses:FieldSortControl ID="ReferenceLabel" runat="server" Column="Reference"><BaseClasses:LinkButton ID="ReferenceLabelButton" runat="server" Text="Reference" /></BaseClasses:FieldSortControl></th><th><BaseClasses:Literal ID="RecruiterCodeLabel1" runat="server" Text="Recruiter Code" /></th><th><BaseClasses:FieldSortControl ID="JobCodeLabel1" runat="server" Column="JobCode"><BaseClasses:LinkButton ID="JobCodeLabel1Button" runat="server" Text="Job Code" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="MaritalStatusLabel" runat="server" Column="MaritalStatus"><BaseClasses:LinkButton ID="MaritalStatusLabelButton" runat="server" Text="Marital Status" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="BirthDateLabel" runat="server" Column="BirthDate"><BaseClasses:LinkButton ID="BirthDateLabelButton" runat="server" Text="Birth Date" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="ApplicantTableControlRecordRepeater0" runat="server"><ItemTemplate>
<ZvShowApplicantTablePage:ApplicantTableControlRecordControl ID="ApplicantTableControlRecordControl" runat="server"><tr><td class="rowButtons"><BaseClasses:TableControlRadioButton ID="ApplicantRecordRowSelection" runat="server" /><BaseClasses:ImageButton ID="ApplicantRecordRowViewButton" runat="server" AlternateText="View" RedirectUrl="ShowApplicantPage.aspx?Key={0}" /></td><td><BaseClasses:FieldValueImage ID="Image" runat="server" Column="Photo" /></td><td><BaseClasses:FieldValueLiteral ID="NameFirst" runat="server" Column="FullName" /></td><td><BaseClasses:FieldValueLiteral ID="AddressStreet" runat="server" Column="Street" /></td><td><BaseClasses:FieldValueLiteral ID="AddressCity" runat="server" Column="City" /></td><td><BaseClasses:FieldValueLiteral ID="AddressState" runat="server" Column="State" /></td><td><BaseClasses:FieldValueLiteral ID="AddressZipCode" runat="server" Column="Zip" /></td><td><BaseClasses:FieldValueLiteral ID="Phone1" runat="server" Column="HomePhone" /></td><td><BaseClasses:FieldValueLiteral ID="Phone2" runat="server" Column="CellPhone" /></td><td><BaseClasses:FieldValueLiteral ID="Email" runat="server" Column="EMail" /></td><td><BaseClasses:FieldValueLiteral ID="Reference" runat="server" Column="Reference" /></td><td><BaseClasses:FieldValueLiteral ID="RecruiterCode" runat="server" Column="RecruiterCode" /></td><td><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td><td><BaseClasses:FieldValueLiteral ID="MaritalStatus" runat="server" Column="MaritalStatus" /></td><td><BaseClasses:FieldValueLiteral ID="BirthDate" runat="server" Column="BirthDate" /></td></tr></ZvShowApplicantTablePage:ApplicantTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<div class="pager">Items: <BaseClasses:PagingControl ID="ApplicantTotalItems" runat="server"><BaseClasses:Label ID="ApplicantTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> <Gt:Pagination ID="ApplicantPagination" runat="server" /></div>
</ZvShowApplicantTablePage:ApplicantTableControl>
<div class="pageButtons"><Gt:ThemeButton ID="ApplicantNewButton" runat="server" Text="New" RedirectUrl="AddApplicantPage.aspx" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
