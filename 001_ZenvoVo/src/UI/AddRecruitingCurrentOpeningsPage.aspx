<%@ Page Language="C#" AutoEventWireup="false" EnableSessionState="True" Inherits="ZenvoVo.UI.AddRecruitingCurrentOpeningsPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gl" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Header" Src="Header.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Footer" Src="Footer.ascx" %>
<%@ Register TagPrefix="Zv" TagName="Menu" Src="Menu.ascx" %>
<%@ Register TagPrefix="ZvAddRecruitingCurrentOpeningsPage" Namespace="ZenvoVo.UI.Controls.AddRecruitingCurrentOpeningsPage" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Add Current Openings</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation" CssClass="skip" />
<Zv:Header ID="PageHeader" runat="server" />
<Zv:Menu ID="Menu" runat="server" />
<a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<ZvAddRecruitingCurrentOpeningsPage:RecruitingCurrentOpeningsRecordControl ID="RecruitingCurrentOpeningsRecordControl" runat="server" Table="ZenvoVo.Business.RecruitingCurrentOpeningsTable">
<h2><BaseClasses:Literal ID="RecruitingCurrentOpeningsDialogTitle" runat="server" Text="Add Current Openings" /></h2>
<table class="dialog">
<tr><td class="fieldLabel"><BaseClasses:Literal ID="IDLabel" runat="server" Text="ID" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="ID1" runat="server" Column="ID" Columns="30" /><BaseClasses:RequiredFieldValidator ID="ID1RequiredFieldValidator" runat="server" ControlToValidate="ID1" ErrorMessage="ID: a value is required." Text="*" Display="Dynamic" /><BaseClasses:TextBoxMaxLengthValidator ID="ID1TextBoxMaxLengthValidator" runat="server" ControlToValidate="ID1" ErrorMessage="ID: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="ID1FieldValueValidator" runat="server" ControlToValidate="ID1" ErrorMessage="ID: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="ID1RecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="ID1CustomValidator" runat="server" Display="None" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="Date1" runat="server" Column="Date" Columns="12" /><BaseClasses:RequiredFieldValidator ID="Date1RequiredFieldValidator" runat="server" ControlToValidate="Date1" ErrorMessage="Date: a value is required." Text="*" Display="Dynamic" Enabled="false" /><BaseClasses:TextBoxMaxLengthValidator ID="Date1TextBoxMaxLengthValidator" runat="server" ControlToValidate="Date1" ErrorMessage="Date: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="Date1FieldValueValidator" runat="server" ControlToValidate="Date1" ErrorMessage="Date: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="Date1RecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="Date1CustomValidator" runat="server" Display="None" /><Gl:FvDsHyperLink ID="Date1FvDsHyperLink" runat="server" TextBoxID="Date1" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="TitleLabel" runat="server" Text="Title" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="Title" runat="server" Column="Title" Columns="30" /><BaseClasses:RequiredFieldValidator ID="TitleRequiredFieldValidator" runat="server" ControlToValidate="Title" ErrorMessage="Title: a value is required." Text="*" Display="Dynamic" Enabled="false" /><BaseClasses:TextBoxMaxLengthValidator ID="TitleTextBoxMaxLengthValidator" runat="server" ControlToValidate="Title" ErrorMessage="Title: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="TitleFieldValueValidator" runat="server" ControlToValidate="Title" ErrorMessage="Title: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="TitleRecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="TitleCustomValidator" runat="server" Display="None" /></td></tr>
<tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplantionsLabel" runat="server" Text="Explantions" /></td><td class="field"><BaseClasses:FieldValueTextBox ID="Explantions" runat="server" Column="Explantions" TextMode="MultiLine" Rows="3" Columns="40" /><BaseClasses:RequiredFieldValidator ID="ExplantionsRequiredFieldValidator" runat="server" ControlToValidate="Explantions" ErrorMessage="Explantions: a value is required." Text="*" Display="Dynamic" Enabled="false" /><BaseClasses:TextBoxMaxLengthValidator ID="ExplantionsTextBoxMaxLengthValidator" runat="server" ControlToValidate="Explantions" ErrorMessage="Explantions: the text is too long." Text="*" Display="Dynamic" /><BaseClasses:FieldValueValidator ID="ExplantionsFieldValueValidator" runat="server" ControlToValidate="Explantions" ErrorMessage="Explantions: the value is not valid." Text="*" Display="Dynamic" /><BaseClasses:RecordControlCustomValidator ID="ExplantionsRecordControlCustomValidator" runat="server" Display="None" /><BaseClasses:CustomValidator ID="ExplantionsCustomValidator" runat="server" Display="None" /></td></tr>
</table>
</ZvAddRecruitingCurrentOpeningsPage:RecruitingCurrentOpeningsRecordControl>
<div class="pageButtons"><Gt:ThemeButton ID="SaveButton" runat="server" Text="Save" /> <Gt:ThemeButton ID="CancelButton" runat="server" Text="Cancel" /></div>
<Zv:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
