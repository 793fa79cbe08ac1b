<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingCurrentOpeningsDetailPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingCurrentOpeningsDetailPage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Current Openings Detail</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingCurrentOpeningsDetailPage:RecruitingCurrentOpeningsDetailRecordControl ID="RecruitingCurrentOpeningsDetailRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingCurrentOpeningsDetailTable">
<h2><BaseClasses:Literal ID="RecruitingCurrentOpeningsDetailDialogTitle" runat="server" Text="Show Current Openings Detail" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="IDLabel" runat="server" Text="ID" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="ID1" runat="server" Column="ID" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="JobCodeLabel" runat="server" Text="Job Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="ReferenceLabel" runat="server" Text="Reference" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Reference" runat="server" Column="Reference" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="RecruiterCodeLabel" runat="server" Text="Recruiter Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="RecruiterCode" runat="server" Column="RecruiterCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="DepartmentCodeLabel" runat="server" Text="Department Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="DepartmentCode" runat="server" Column="DepartmentCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="JobDescriptionLabel" runat="server" Text="Job Description" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="JobDescription" runat="server" Column="JobDescription" /></td></tr>
</table>
</ZvShowRecruitingCurrentOpeningsDetailPage:RecruitingCurrentOpeningsDetailRecordControl>
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
