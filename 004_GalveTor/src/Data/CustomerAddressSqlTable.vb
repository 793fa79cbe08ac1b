' Declares a data-layer table class that inherits everything from BaseCustomerAddressSqlTable and
' adds no members.
Imports System
Imports GalveTor.Business

Namespace Data
     
Public Class CustomerAddressSqlTable
	Inherits BaseCustomerAddressSqlTable
	
#Region "Custom Methods"

#End Region

End Class

End Namespace
