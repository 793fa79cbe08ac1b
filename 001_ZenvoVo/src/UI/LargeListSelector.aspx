<%@ Page Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.LargeListSelector" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Gt" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<%@ Register TagPrefix="ZvLargeListSelector" Namespace="ZenvoVo.UI.Controls.LargeListSelector" Assembly="ZenvoVo" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Select</title>
<script type="text/javascript">
function updateTarget(value, text) {
  var m = /[?&]Target=([^&]*)/.exec(window.location.search);
  var doc = window.opener && !window.opener.closed ? window.opener.document : null;
  var box = m && doc ? doc.getElementById(decodeURIComponent(m[1].replace(/\+/g, ' '))) : null;
  if (box) {
    if (box.tagName == 'SELECT') {
      var found = false;
      for (var i = 0; i < box.options.length; i++) { if (box.options[i].value == value) { box.selectedIndex = i; found = true; } }
      if (!found) { var o = doc.createElement('option'); o.value = value; o.text = text; box.appendChild(o); box.value = value; }
    } else { box.value = value; }
  }
  window.close();
}
</script>
</head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<ZvLargeListSelector:ItemsTable ID="ItemsTable" runat="server" PageSize="20">
<div class="search">Starts with <BaseClasses:SearchTextControl ID="StartsWithCtl" runat="server" Column="?DisplayField" StartsWith="true"><BaseClasses:TextBox ID="StartsWithTextBoxCtl" runat="server" Columns="10" /></BaseClasses:SearchTextControl>
Contains <BaseClasses:SearchTextControl ID="SearchTextBoxCtl" runat="server" Column="?DisplayField"><BaseClasses:TextBox ID="SearchTextBoxTextBoxCtl" runat="server" Columns="20" /></BaseClasses:SearchTextControl>
<Gt:ThemeButton ID="SearchButtonCtl" runat="server" Text="Search" /></div>
<table class="list">
<BaseClasses:RecordRepeater ID="ItemsTableRecordRepeater0" runat="server"><ItemTemplate>
<ZvLargeListSelector:ItemsTableRecordControl ID="ItemsTableRecordControl" runat="server"><tr><td><BaseClasses:LinkButton ID="SelectButtonCtl" runat="server" CommandName="SelectValue" Text="Select" /></td><td><BaseClasses:FieldValueLabel ID="ItemTextCtl" runat="server" Column="?DisplayField" /></td></tr></ZvLargeListSelector:ItemsTableRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<Gt:Pagination ID="Pagination" runat="server" />
</ZvLargeListSelector:ItemsTable>
</form>
</body>
</html>
