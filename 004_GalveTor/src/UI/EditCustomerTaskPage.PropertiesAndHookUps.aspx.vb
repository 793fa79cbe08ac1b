' Page-class half that exposes the request's profile and application object as strongly typed
' properties and calls a hook-up method during construction.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls


Imports GalveTor.BusinessLogicLayer

Namespace UI

  
Partial Class EditCustomerTaskPage
  Inherits BaseApplicationPage

#Region "Protected properties."

  Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
    Get
      ' CType throws InvalidCastException if the context profile is not a DefaultProfile.
      Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
    End Get
  End Property


  Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
    Get
      ' Casts to the generated global.asax type so application members are reachable without
      ' casting at each use.
      Return CType(Context.ApplicationInstance, ASP.global_asax)
    End Get
  End Property

#End Region


  Public Sub New() 

    ' Runs during construction, before any page lifecycle event.
    AddSpecialEventHookUps()
    
  End Sub

  Public Sub AddSpecialEventHookUps()
        
  End Sub

End Class

End Namespace
