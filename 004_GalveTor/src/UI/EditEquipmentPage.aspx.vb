' Code-behind part of a page that calls its hook-up method on construction and exposes the
' request's profile and application object under narrower types.
Namespace UI


Partial Public Class EditEquipmentPage
	Inherits BaseApplicationPage

	Public Sub New()
		AddSpecialEventHookUps()
	End Sub

	
	Public Sub AddSpecialEventHookUps()
	End Sub

	Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
		Get
			' CType raises InvalidCastException if the context profile is not a DefaultProfile.
			Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
		End Get
	End Property

	Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
		Get
			Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
		End Get
	End Property
End Class

End Namespace
