' Partial page class on BaseApplicationPage; IRequiresSessionState gives it read/write session
' state, and construction runs one hook.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.SessionState
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports SeldeTia.UI

Namespace UI

''' <summary>
''' Summary of ShowIssueTablePage.
''' </summary>
Partial Public Class ShowIssueTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Public Sub New()
        ' Runs during construction, before any page lifecycle event fires.
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class

End Namespace
