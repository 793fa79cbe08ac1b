Option Strict On
Option Explicit On

Namespace UI

''' <summary>Adds an applicant with education, experience, qualifications and references (the controls in Controls/AddApplicantPage).</summary>
Public Class AddApplicantPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class

End Namespace
