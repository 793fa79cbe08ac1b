Option Strict On
Option Explicit On

Namespace UI

''' <summary>Shows one applicant with its child tables (the controls in Controls/ShowApplicantPage).</summary>
Public Class ShowApplicantPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class

End Namespace
