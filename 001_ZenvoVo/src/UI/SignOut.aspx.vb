Option Strict On
Option Explicit On

Imports System.Web.Security

Namespace UI

Partial Public Class SignOut

    ''' <summary>Opening the page signs the user out.</summary>
    Private Sub SignOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsPostBack Then FormsAuthentication.SignOut()
    End Sub

End Class

End Namespace
