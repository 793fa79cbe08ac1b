<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.LargeListSelector" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="CyveNia" Namespace="CyveNia.UI.Controls.LargeListSelector" Assembly="CyveNia" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="GalveTor" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Select</title>
<script type="text/javascript">
function updateTarget(v, t) {
  var id = new URLSearchParams(location.search).get('Target'), o = window.opener;
  if (o && !o.closed) {
    var e = o.document.getElementById(id);
    if (e) {
      if (e.tagName == 'SELECT' && ![].some.call(e.options, function (x) { return x.value == v; })) e.add(new Option(t, v));
      e.value = v;
    }
  }
  window.close();
}
</script>
</head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<CyveNia:ItemsTable ID="ItemsTable" runat="server">
<div class="toolbar">
Starts with <BaseClasses:SearchTextControl ID="StartsWithCtl" runat="server" Column="?DisplayField" StartsWith="true"><BaseClasses:TextBox ID="StartsWithTextBoxCtl" runat="server" /></BaseClasses:SearchTextControl>
Contains <BaseClasses:SearchTextControl ID="SearchTextBoxCtl" runat="server" Column="?DisplayField"><BaseClasses:TextBox ID="SearchTextBoxTextBoxCtl" runat="server" /></BaseClasses:SearchTextControl>
<GalveTor:ThemeButton ID="SearchButtonCtl" runat="server" Text="Search" />
<GalveTor:Pagination ID="Pagination" runat="server" />
</div>
<table class="list">
<BaseClasses:RecordRepeater ID="ItemsTableRecordRepeater0" runat="server"><ItemTemplate>
<CyveNia:ItemsTableRecordControl ID="ItemsTableRecordControlRow" runat="server"><tr>
<td><BaseClasses:LinkButton ID="SelectButtonCtl" runat="server" CommandName="SelectValue" Text="Select" /></td>
<td><BaseClasses:FieldValueLabel ID="ItemTextCtl" runat="server" Column="?DisplayField" /></td>
</tr></CyveNia:ItemsTableRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</CyveNia:ItemsTable>
</form>
</body>
</html>
