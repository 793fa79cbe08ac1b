<%@ Page Language="C#" AutoEventWireup="false" Inherits="GalveTor.UI.LargeListSelector" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="Sel" Namespace="GalveTor.UI.Controls.LargeListSelector" Assembly="GalveTor" %>
<%@ Register TagPrefix="uc" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<%@ Register TagPrefix="uc" TagName="Pagination" Src="~/004_GalveTor/src/UI/Pagination.ascx" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Select</title>
<script type="text/javascript">
// Puts the chosen row's value (and its display text) into the field of the opener named by the Target URL parameter.
function updateTarget(value, text) {
  var m = /[?&]Target=([^&]*)/.exec(window.location.search);
  var w = window.opener, t = (m && w && !w.closed) ? w.document.getElementById(decodeURIComponent(m[1])) : null;
  if (t) {
    if (t.tagName == 'SELECT') {
      var found = false;
      for (var i = 0; i < t.options.length; i++) { if (t.options[i].value == value) { t.selectedIndex = i; found = true; } }
      if (!found) { var o = w.document.createElement('option'); o.value = value; o.text = text; t.add(o); t.selectedIndex = t.options.length - 1; }
    } else {
      t.value = value;
    }
    if (t.onchange) { t.onchange(); }
  }
  window.close();
}
</script>
</head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
  <BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
  <Sel:ItemsTable ID="ItemsTable" runat="server" PageSize="10">
    <div class="search">
      Starts with: <BaseClasses:SearchTextControl ID="StartsWithCtl" runat="server" Column="?DisplayField" StartsWith="true"><BaseClasses:TextBox ID="StartsWithTextBoxCtl" runat="server" Columns="10" /></BaseClasses:SearchTextControl>
      Contains: <BaseClasses:SearchTextControl ID="SearchTextBoxCtl" runat="server" Column="?DisplayField"><BaseClasses:TextBox ID="SearchTextBoxTextBoxCtl" runat="server" Columns="20" /></BaseClasses:SearchTextControl>
      <uc:ThemeButton ID="SearchButtonCtl" runat="server" Text="Search" />
    </div>
    <div class="pager"><uc:Pagination ID="Pagination" runat="server" /></div>
    <table class="grid" cellspacing="0" cellpadding="3" border="1">
      <BaseClasses:RecordRepeater ID="ItemsTableRecordRepeater0" runat="server"><ItemTemplate>
        <Sel:ItemsTableRecordControl ID="ItemsTableRecordControl" runat="server"><tr>
          <td><BaseClasses:LinkButton ID="SelectButtonCtl" runat="server" CommandName="SelectValue" Text="Select" /></td>
          <td><BaseClasses:FieldValueLabel ID="ItemTextCtl" runat="server" Column="?DisplayField" /></td>
        </tr></Sel:ItemsTableRecordControl>
      </ItemTemplate></BaseClasses:RecordRepeater>
    </table>
  </Sel:ItemsTable>
</form>
</body>
</html>
