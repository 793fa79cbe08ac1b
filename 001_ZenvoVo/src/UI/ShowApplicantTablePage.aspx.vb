Option Strict On
Option Explicit On

Namespace UI

''' <summary>Lists the applicants (the controls in Controls/ShowApplicantTablePage).</summary>
Public Class ShowApplicantTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class

End Namespace
