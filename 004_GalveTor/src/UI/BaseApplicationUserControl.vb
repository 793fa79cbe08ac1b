Imports BaseClasses.Web.UI.WebControls

Namespace UI

''' <summary>
''' Shared base for the user controls of this part (ThemeButton, Header, Footer, Pagination, menu items).
''' </summary>
Public Class BaseApplicationUserControl
    Inherits BaseClasses.Web.UI.BaseUserControl

    Public Sub New()

    End Sub

End Class

End Namespace
