' Declares read-only members through which a paging bar exposes its controls. Each element pairs a
' PagingControl with a concrete control: image buttons for first, previous, next and last, and
' labels for current page, total pages and total items.
#Region "Imports Statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI


    Public Interface IPagination

#Region "NavigationComponents"

        ReadOnly Property FirstPage() As PagingControl
        ReadOnly Property FirstButton() As ImageButton

        ReadOnly Property PreviousPage() As PagingControl
        ReadOnly Property PreviousButton() As ImageButton

        ReadOnly Property CurrentPage() As PagingControl
        ReadOnly Property CurrentPageLabel() As Label
        ReadOnly Property TotalPages() As PagingControl
        ReadOnly Property TotalPagesLabel() As Label

        ReadOnly Property NextPage() As PagingControl
        ReadOnly Property NextButton() As ImageButton

        ReadOnly Property LastPage() As PagingControl
        ReadOnly Property LastButton() As ImageButton

        ''' <summary>
        ''' Page size alone takes typed input: a text box checked by required and number validators,
        ''' paired with an IThemeButton rather than an ImageButton.
        ''' </summary>
        ReadOnly Property PageSize() As PagingControl
        ReadOnly Property PageSizeTextBox() As TextBox
        ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As RequiredFieldValidator
        ReadOnly Property PageSizeTextBoxNumberValidator() As NumberValidator
        ReadOnly Property PageSizeButton() As IThemeButton

        ReadOnly Property TotalItems() As PagingControl
        ReadOnly Property TotalItemsLabel() As Label

#End Region

    End Interface


End Namespace
