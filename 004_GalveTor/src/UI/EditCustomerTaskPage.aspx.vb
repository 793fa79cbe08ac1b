Namespace UI

Partial Public Class EditCustomerTaskPage
   Inherits BaseApplicationPage
   Implements System.Web.SessionState.IRequiresSessionState
End Class

End Namespace
