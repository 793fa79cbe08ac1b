' Defines a read-only contract for a pagination bar. It exposes first, previous, next and last
' navigation, the current-page and total-page displays, a page-size entry with two validators and
' an apply button, and a total-item count with its label.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI

Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage

#End Region

  
Namespace UI


#Region "Interface for 'Pagination'"


Public Interface IPagination

	''' <summary>
	''' Each navigation step is exposed twice: once as a PagingControl and once as the ImageButton
	''' field named after it. An implementer must supply both members for first, previous, next and
	''' last.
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
	ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl
	ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox
	ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator
	''' <summary>
	''' PageSizeButton is typed as IThemeButton rather than as a concrete control, so any class
	''' implementing that interface can satisfy this member.
	''' </summary>
	ReadOnly Property PageSizeButton() As IThemeButton
	ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
	ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label
End Interface

#End Region

End Namespace
