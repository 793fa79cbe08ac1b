Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The CustomerAddressRecord class is used to represent the Address record for the Customer.
	''' </summary>
	<Serializable()> _
	Public Class CustomerAddressRecord
		Inherits BaseCustomerAddressRecord
	
		#Region "Client Subroutines and Functions"
		#End Region
	
		''' <summary>
		''' Creates a new CustomerAddressRecord record instance.
		''' </summary>
		''' <remarks>
		''' <B>Warning:</B> This constructor assigns no values to the CustomerAddressRecord record. 
		''' You probably want to call the CustomerAddressTable.CreateNewRecord method instead.
		''' </remarks>
		Public Sub New()
			' Runs only the parameterless base constructor. This class adds no fields or behaviour
			' of its own, since the region above is empty.
			MyBase.New()
		End Sub
	
	End Class
End Namespace
