' Declares the data-access class for the EquipmentType table, a DynamicSQLServerAdapter subclass
' whose two constructors only pass their arguments to the base adapter.
Imports GalveTor.Business
Imports System
Imports BaseClasses.Data

Namespace Data

	''' <summary>
	''' Base implementation for table EquipmentType
	''' </summary>
Public Class BaseEquipmentTypeSqlTable
		Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
		
		Public Sub New()
			MyBase.New()
		End Sub

		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub
	
	End Class

End Namespace
