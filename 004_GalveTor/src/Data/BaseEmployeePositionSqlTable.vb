Imports BaseClasses.Data.SqlProvider

Namespace Data

	''' <summary>
	''' Provides the basic data access methods for the Employee Position table.
	''' </summary>
	Public Class BaseEmployeePositionSqlTable
		Inherits DynamicSQLServerAdapter

		Public Sub New()
		End Sub

		''' <summary>
		''' Passes the connection name unchanged to DynamicSQLServerAdapter.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub

	End Class

End Namespace
