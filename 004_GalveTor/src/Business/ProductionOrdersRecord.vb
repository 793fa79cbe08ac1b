Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The ProductionOrdersRecord class represents one row of the ProductionOrders view.
	''' </summary>
	<Serializable()> _
	Public Class ProductionOrdersRecord
		Inherits BaseProductionOrdersRecord

		Public Sub New()
			MyBase.New()
		End Sub

	End Class
End Namespace
