' Code-behind part of a page of the same shape: construction calls the hook-up method, and two
' properties cast the request's profile and application object to narrower types.
Namespace UI


Partial Public Class ShowProductionOrdersTablePage
	Inherits BaseApplicationPage

	Public Sub New()
		AddSpecialEventHookUps()
	End Sub

	
	Public Sub AddSpecialEventHookUps()
	End Sub

	Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
		Get
			Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
		End Get
	End Property

	Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
		Get
			' CType raises InvalidCastException unless the running application object is the
			' global_asax type.
			Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
		End Get
	End Property
End Class

End Namespace
