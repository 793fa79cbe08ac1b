Option Strict On
Option Explicit On

Namespace UI

''' <summary>Edits the signed-in applicant's own record with its child tables (the controls in Controls/EditApplicantPage).</summary>
Public Class EditApplicantPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class

End Namespace
