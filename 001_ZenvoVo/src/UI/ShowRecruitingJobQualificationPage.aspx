<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.ShowRecruitingJobQualificationPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvShowRecruitingJobQualificationPage" Namespace="ZenvoVo.UI.Controls.ShowRecruitingJobQualificationPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Show Job Qualification</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvShowRecruitingJobQualificationPage:RecruitingJobQualificationRecordControl ID="RecruitingJobQualificationRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingJobQualificationTable">
<h2><BaseClasses:Literal ID="RecruitingJobQualificationDialogTitle" runat="server" Text="Show Job Qualification" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="JobCodeLabel" runat="server" Text="Job Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="JobCode" runat="server" Column="JobCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="QualificationCodeLabel" runat="server" Text="Qualification Code" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="QualificationCode" runat="server" Column="QualificationCode" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="DegreeLabel" runat="server" Text="Degree" /></td><td class="field"><BaseClasses:FieldValueLiteral ID="Degree" runat="server" Column="Degree" /></td></tr>
</table>
</ZvShowRecruitingJobQualificationPage:RecruitingJobQualificationRecordControl>
<div class="pageButtons"><Gt:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
