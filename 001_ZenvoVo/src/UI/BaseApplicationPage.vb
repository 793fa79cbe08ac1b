#Region " Imports "

Option Strict On
Imports ZenvoVo.Business
Imports BaseClasses.Web.UI.WebControls

#End Region


Namespace UI

#Region " BaseApplicationPage Class "

    Public Class BaseApplicationPage
        Inherits BaseClasses.Web.UI.BasePage

#Region " Event Handlers "

        Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            ' Binding only on the first request keeps values the user posted back from being
            ' overwritten by a fresh DataBind.
            If Not Me.IsPostBack Then
                ' This call to DataBind will make the data in the fields available for
                ' use in your page.

                Me.DataBind()
            End If
        End Sub

#End Region

    End Class

#End Region

End Namespace
