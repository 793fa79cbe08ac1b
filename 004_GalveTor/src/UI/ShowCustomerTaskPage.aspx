<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.ShowCustomerTaskPage" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" Namespace="GalveTor.UI" Assembly="GalveTor" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.ShowCustomerTaskPage" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="uc" TagName="Header" Src="~/004_GalveTor/src/UI/Header.ascx" %>
<%@ Register TagPrefix="uc" TagName="Footer" Src="~/004_GalveTor/src/UI/Footer.ascx" %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="~/004_GalveTor/src/UI/Menu.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Customer Task</title></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<a name="StartOfPageContent"></a>
  <BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:CustomerTaskRecordControl ID="CustomerTaskRecordControl" runat="server" Table="GalveTor.Business.CustomerTaskTable">
    <h2 class="dialogTitle"><BaseClasses:Image ID="CustomerTaskDialogIcon" runat="server" Visible="false" /><BaseClasses:Literal ID="CustomerTaskDialogTitle" runat="server" Text="Customer Task" /></h2>
    <table class="record" cellpadding="3">
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="TaskIDLabel" runat="server" Text="Task" /></td><td><BaseClasses:FieldValueLiteral ID="TaskID" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="TaskDateLabel" runat="server" Text="Task Date" /></td><td><BaseClasses:FieldValueLiteral ID="TaskDate" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerCodeLabel" runat="server" Text="Customer Code" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerCode" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="TaskDescriptionLabel" runat="server" Text="Task Description" /></td><td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="CustomerContactLabel" runat="server" Text="Customer Contact" /></td><td><BaseClasses:FieldValueLiteral ID="CustomerContact" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="SalesRepresentativeLabel" runat="server" Text="Sales Representative" /></td><td><BaseClasses:FieldValueLiteral ID="SalesRepresentative" runat="server" /></td></tr>
      <tr><td class="fieldLabel"><BaseClasses:Literal ID="ExplanationsLabel" runat="server" Text="Explanations" /></td><td><BaseClasses:FieldValueLiteral ID="Explanations" runat="server" /></td></tr>
    </table>
  </Sel:CustomerTaskRecordControl>
  <div class="buttons"><uc:ThemeButton ID="OKButton" runat="server" Text="OK" /></div>
  <uc:Footer ID="PageFooter" runat="server" />
  <BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="false" ShowSummary="true" CssClass="validationSummary" />
</form>
</body>
</html>
