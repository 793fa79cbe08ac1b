Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The CustomerContactRecord class represents one contact of a customer.
	''' </summary>
	<Serializable()> _
	Public Class CustomerContactRecord
		Inherits BaseCustomerContactRecord

		Public Sub New()
			MyBase.New()
		End Sub

	End Class
End Namespace
