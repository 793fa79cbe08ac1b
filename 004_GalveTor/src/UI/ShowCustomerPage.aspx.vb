Namespace UI

''' <summary>
''' The customer view: hosts the CustomerRecordControl and its task, contact and address tables of Controls.ShowCustomerPage.
''' </summary>
Public Class ShowCustomerPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

End Class

End Namespace
