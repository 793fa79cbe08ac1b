' Declares the employee edit page on the application's base page class; its constructor calls an
' event hook-up routine whose body is empty.
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.UI
Imports System.Web.Profile
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.UI.Controls.EditEmployeePage


Namespace UI
Partial Public Class EditEmployeePage
    Inherits GalveTor.UI.BaseApplicationPage

    Public Sub New()
        ' Runs during construction, so any hook-ups added would exist before the page lifecycle
        ' starts.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Has no statements, so calling it adds no handlers.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

End Class
End Namespace
