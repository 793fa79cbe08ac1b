#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports GalveTor.Business
#End Region

Namespace UI

#Region "Class BaseApplicationPage"

''' <summary>
''' The BaseApplicationPage page class gets subclassed by all
''' pages inside this project.
''' </summary>
''' <remarks>
''' Use this class for providing consistent functionality accross the pages.
''' </remarks>
Public Class BaseApplicationPage
        Inherits BaseClasses.Web.UI.BasePage
        
#Region "Page_Load"

    ''' <summary>
    ''' Page load event; binds the data on the first request.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Data is bound only on the first request. On postbacks the controls keep their posted
        ' values, and binding again would overwrite what the user entered before event handlers
        ' read it.
        If Not Me.IsPostBack Then
            Me.DataBind()
        End If
    End Sub ' Page_Load

#End Region

End Class ' BaseApplicationPage
#End Region

End Namespace
