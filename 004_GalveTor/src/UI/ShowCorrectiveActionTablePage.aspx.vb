Namespace UI

''' <summary>
''' The corrective actions list: hosts the CorrectiveActionTableControl of Controls.ShowCorrectiveActionTablePage.
''' </summary>
Public Class ShowCorrectiveActionTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

End Class

End Namespace
