Imports BaseClasses.Web.UI.WebControls

Namespace UI

''' <summary>
''' The pager of a table control: first, previous, next and last page buttons, the current page, the page count,
''' the item count and the page size. The table control above it acts on the PagingControls by their IDs.
''' </summary>
Public Class Pagination
    Inherits BaseApplicationUserControl
    Implements IPagination

    ''' <summary>
    ''' All nineteen fields are Protected, and nothing in this class assigns any of them. Each
    ''' property below returns its field as it stands, so it yields Nothing until the field has been
    ''' set from outside the class.
    ''' </summary>
    Protected _FirstPage As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _FirstButton As BaseClasses.Web.UI.WebControls.ImageButton
    Protected _PreviousPage As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _PreviousButton As BaseClasses.Web.UI.WebControls.ImageButton
    ''' <summary>
    ''' The current page, total pages and total items groups each pair a PagingControl with a Label,
    ''' while the first, previous, next and last groups pair one with an ImageButton.
    ''' </summary>
    Protected _CurrentPage As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _CurrentPageLabel As BaseClasses.Web.UI.WebControls.Label
    Protected _TotalPages As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _TotalPagesLabel As BaseClasses.Web.UI.WebControls.Label
    Protected _NextPage As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _NextButton As BaseClasses.Web.UI.WebControls.ImageButton
    Protected _LastPage As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _LastButton As BaseClasses.Web.UI.WebControls.ImageButton
    ''' <summary>
    ''' The page-size group is the only one with more than two parts: a PagingControl, a TextBox, a
    ''' RequiredFieldValidator and a NumberValidator for that text box, and a ThemeButton.
    ''' </summary>
    Protected _PageSize As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _PageSizeTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected _PageSizeTextBoxRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected _PageSizeTextBoxNumberValidator As BaseClasses.Web.UI.WebControls.NumberValidator
    ''' <summary>
    ''' This field is typed as the concrete ThemeButton, while the PageSizeButton property hands it
    ''' out as IThemeButton.
    ''' </summary>
    Protected _PageSizeButton As ThemeButton
    Protected _TotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected _TotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    ''' <summary>
    ''' IPagination requires every one of these getters. None of them has a setter, so code that
    ''' holds the pager as IPagination can reach each part but cannot swap it for another.
    ''' </summary>
    Public ReadOnly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.FirstPage
        Get
            Return Me._FirstPage
        End Get
    End Property

    Public ReadOnly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.FirstButton
        Get
            Return Me._FirstButton
        End Get
    End Property

    Public ReadOnly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PreviousPage
        Get
            Return Me._PreviousPage
        End Get
    End Property

    Public ReadOnly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.PreviousButton
        Get
            Return Me._PreviousButton
        End Get
    End Property

    Public ReadOnly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.CurrentPage
        Get
            Return Me._CurrentPage
        End Get
    End Property

    Public ReadOnly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.CurrentPageLabel
        Get
            Return Me._CurrentPageLabel
        End Get
    End Property

    Public ReadOnly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalPages
        Get
            Return Me._TotalPages
        End Get
    End Property

    Public ReadOnly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalPagesLabel
        Get
            Return Me._TotalPagesLabel
        End Get
    End Property

    Public ReadOnly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.NextPage
        Get
            Return Me._NextPage
        End Get
    End Property

    Public ReadOnly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.NextButton
        Get
            Return Me._NextButton
        End Get
    End Property

    Public ReadOnly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.LastPage
        Get
            Return Me._LastPage
        End Get
    End Property

    Public ReadOnly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.LastButton
        Get
            Return Me._LastButton
        End Get
    End Property

    ''' <summary>
    ''' PageSize returns only the PagingControl of its group. The text box, the two validators and
    ''' the button each come from their own property.
    ''' </summary>
    Public ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PageSize
        Get
            Return Me._PageSize
        End Get
    End Property

    Public ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox Implements IPagination.PageSizeTextBox
        Get
            Return Me._PageSizeTextBox
        End Get
    End Property

    Public ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator Implements IPagination.PageSizeTextBoxRequiredFieldValidator
        Get
            Return Me._PageSizeTextBoxRequiredFieldValidator
        End Get
    End Property

    Public ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator Implements IPagination.PageSizeTextBoxNumberValidator
        Get
            Return Me._PageSizeTextBoxNumberValidator
        End Get
    End Property

    ''' <summary>
    ''' The ThemeButton field goes out typed as IThemeButton, so a caller working through
    ''' IPagination sees only the interface's members. When the field is Nothing, the property
    ''' returns Nothing.
    ''' </summary>
    Public ReadOnly Property PageSizeButton() As IThemeButton Implements IPagination.PageSizeButton
        Get
            Return Me._PageSizeButton
        End Get
    End Property

    Public ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalItems
        Get
            Return Me._TotalItems
        End Get
    End Property

    Public ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalItemsLabel
        Get
            Return Me._TotalItemsLabel
        End Get
    End Property

End Class

End Namespace
