' Serializable record class whose only addition to its base record is a parameterless constructor
' that defers to the base.
#Region " Imports "

Imports System

#End Region

Namespace Business
	
	<System.Serializable()> _
	Public Class PurchaseOrdersRecord
		Inherits BasePurchaseOrdersRecord
		
		#Region " Constructors "
				
		Public Sub New()
			MyBase.New()
		End Sub
		
		#End Region
		
	End Class
End Namespace
