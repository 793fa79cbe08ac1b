#If Not DESIGN Then
Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

''' <summary>
''' Each pager part is exposed twice: once as a PagingControl and once as the button, label or text
''' box shown inside it.
''' </summary>
Public Interface IPagination
	''' <summary>
	''' FirstPage is the paging part, and FirstButton below is the image button the user clicks
	''' within it.
	''' </summary>
	ReadOnly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton

	ReadOnly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton

	ReadOnly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label

	ReadOnly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label

	ReadOnly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton

	ReadOnly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton

	''' <summary>
	''' The page size entry is grouped as a text box with a required-field check and a number check,
	''' and it is applied through PageSizeButton.
	''' </summary>
	ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox

	ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

	ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator

	''' <summary>
	''' This is the only member typed as a theme button wrapper rather than a BaseClasses control,
	''' so its link is reached through IThemeButton.Button.
	''' </summary>
	ReadOnly Property PageSizeButton() As IThemeButton

	ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl

	ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label

End Interface

End Namespace
#End If
