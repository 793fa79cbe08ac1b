<%@ Control Language="C#" AutoEventWireup="false" Inherits="CyveNia.UI.Pagination" %>
<%@ Register TagPrefix="BaseClasses" Namespace="BaseClasses.Web.UI.WebControls" Assembly="BaseClasses" %>
<%@ Register TagPrefix="GalveTor" TagName="ThemeButton" Src="~/004_GalveTor/src/UI/ThemeButton.ascx" %>
<span class="pagination">
<BaseClasses:PagingControl ID="_FirstPage" runat="server"><BaseClasses:ImageButton ID="_FirstButton" runat="server" AlternateText="|&lt;" ToolTip="First page" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="_PreviousPage" runat="server"><BaseClasses:ImageButton ID="_PreviousButton" runat="server" AlternateText="&lt;" ToolTip="Previous page" /></BaseClasses:PagingControl>
Page <BaseClasses:PagingControl ID="_CurrentPage" runat="server"><BaseClasses:Label ID="_CurrentPageLabel" runat="server" /></BaseClasses:PagingControl>
of <BaseClasses:PagingControl ID="_TotalPages" runat="server"><BaseClasses:Label ID="_TotalPagesLabel" runat="server" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="_NextPage" runat="server"><BaseClasses:ImageButton ID="_NextButton" runat="server" AlternateText="&gt;" ToolTip="Next page" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="_LastPage" runat="server"><BaseClasses:ImageButton ID="_LastButton" runat="server" AlternateText="&gt;|" ToolTip="Last page" /></BaseClasses:PagingControl>
(<BaseClasses:PagingControl ID="_TotalItems" runat="server"><BaseClasses:Label ID="_TotalItemsLabel" runat="server" /></BaseClasses:PagingControl> items)
Page size <BaseClasses:PagingControl ID="_PageSize" runat="server"><BaseClasses:TextBox ID="_PageSizeTextBox" runat="server" Columns="3" /><BaseClasses:RequiredFieldValidator ID="_PageSizeTextBoxRequiredFieldValidator" runat="server" ControlToValidate="_PageSizeTextBox" ErrorMessage="Enter a page size." Display="None" /><BaseClasses:NumberValidator ID="_PageSizeTextBoxNumberValidator" runat="server" ControlToValidate="_PageSizeTextBox" ErrorMessage="The page size must be a whole number of at least 1." Display="None" /></BaseClasses:PagingControl>
<GalveTor:ThemeButton ID="_PageSizeButton" runat="server" Text="Go" />
</span>
