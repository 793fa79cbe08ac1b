' Extends the customer table page with a constructor that calls an empty hook method, and two
' read-only properties that cast the request context's profile and application objects to specific
' types.
#Region " Imports "

Imports Microsoft.VisualBasic

#End Region

Namespace UI
    
#Region " Class Definition "
    
Partial Public Class ShowCustomerTablePage
    Inherits BaseApplicationPage
	
#Region " Postback Event Handling "
	
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub
    
    Public Sub AddSpecialEventHookUps()
    End Sub
    
#End Region
	
#Region "Helper Properties"
    
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the profile is another type.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' Fails the same way if the application instance isn't global_asax.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
	
#End Region

End Class

#End Region

End Namespace
