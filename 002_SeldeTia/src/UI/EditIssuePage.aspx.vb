' Partial page class built on BaseApplicationPage, with read/write session access through
' IRequiresSessionState and a hook called from its constructor.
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
''' Summary of EditIssuePage.
''' </summary>
Partial Public Class EditIssuePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Has no body, so construction attaches no extra handlers.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

End Class

End Namespace
