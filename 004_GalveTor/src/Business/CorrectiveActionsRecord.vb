' Exposes BaseCorrectiveActionsRecord as a serializable class with a public parameterless
' constructor.
Namespace Business
	<Serializable()> _
	Public Class CorrectiveActionsRecord 
		Inherits BaseCorrectiveActionsRecord
	
		Public Sub New()
			MyBase.New
		End Sub

	End Class
	
End Namespace
