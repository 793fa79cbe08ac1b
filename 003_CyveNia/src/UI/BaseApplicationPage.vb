' Shared base for pages whose Load handler data-binds the page and its child controls on the first
' request only, skipping postbacks.
Imports BaseClasses.Web.UI.WebControls

Namespace UI

    Public Class BaseApplicationPage
        Inherits BaseClasses.Web.UI.BasePage


        Private Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            If Not (Me.IsPostBack) Then
                Me.DataBind()
            End If
        End Sub


    End Class

End Namespace
