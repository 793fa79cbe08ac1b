<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.EditRecruitingJobQualificationPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvEditRecruitingJobQualificationPage" Namespace="ZenvoVo.UI.Controls.EditRecruitingJobQualificationPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Edit Job Qualification</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvEditRecruitingJobQualificationPage:RecruitingJobQualificationRecordControl ID="RecruitingJobQualificationRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingJobQualificationTable">
<h2><BaseClasses:Literal ID="RecruitingJobQualificationDialogTitle" runat="server" Text="Edit Job Qualification" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="JobCodeLabel" runat="server" Text="Job Code" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="JobCode" runat="server" Column="JobCode" Columns="30" /><BaseClasses:RequiredFieldValidator ID="JobCodeRequiredFieldValidator" runat="server" ControlToValidate="JobCode" ErrorMessage="Job Code: a value is required." Text="*" Display="Dynamic" /><BaseClasses:TextBoxMaxLengthValidator ID="JobCodeTextBoxMaxLengthValidator" runat="server" ControlToValidate="JobCode" ErrorMessage="Job Code: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="JobCodeFieldValueValidator" runat="server" ControlToValidate="JobCode" ErrorMessage="Job Code: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="JobCodeRecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="JobCodeCustomValidator" runat="server" Display="None" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="QualificationCodeLabel" runat="server" Text="Qualification Code" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="QualificationCode" runat="server" Column="QualificationCode" Columns="30" /><BaseClasses:RequiredFieldValidator ID="QualificationCodeRequiredFieldValidator" runat="server" ControlToValidate="QualificationCode" ErrorMessage="Qualification Code: a value is required." Text="*" Display="Dynamic" /><BaseClasses:TextBoxMaxLengthValidator ID="QualificationCodeTextBoxMaxLengthValidator" runat="server" ControlToValidate="QualificationCode" ErrorMessage="Qualification Code: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="QualificationCodeFieldValueValidator" runat="server" ControlToValidate="QualificationCode" ErrorMessage="Qualification Code: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="QualificationCodeRecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="QualificationCodeCustomValidator" runat="server" Display="None" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="DegreeLabel" runat="server" Text="Degree" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="Degree" runat="server" Column="Degree" Columns="30" /><BaseClasses:RequiredFieldValidator ID="DegreeRequiredFieldValidator" runat="server" ControlToValidate="Degree" ErrorMessage="Degree: a value is required." Text="*" Display="Dynamic" Enabled="false" /><BaseClasses:TextBoxMaxLengthValidator ID="DegreeTextBoxMaxLengthValidator" runat="server" ControlToValidate="Degree" ErrorMessage="Degree: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="DegreeFieldValueValidator" runat="server" ControlToValidate="Degree" ErrorMessage="Degree: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="DegreeRecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="DegreeCustomValidator" runat="server" Display="None" /></td></tr>
</table>
</ZvEditRecruitingJobQualificationPage:RecruitingJobQualificationRecordControl>
<div class="pageButtons"><Gt:ThemeButton ID="SaveButton" runat="server" Text="Save" /> <Gt:ThemeButton ID="CancelButton" runat="server" Text="Cancel" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
