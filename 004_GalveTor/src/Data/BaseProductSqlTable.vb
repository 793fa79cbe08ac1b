Namespace Data

	''' <summary>
	''' The Base class for the ProductSqlTable.
	''' This class handles Connection Name
	''' The Class ProductSqlTable
	''' shold be used to override fuctionality
	''' </summary>
	Public Class BaseProductSqlTable
		Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

		''' <summary>
		''' Leaves the connection choice to the base adapter's default; use the overload below to
		''' pick a named one.
		''' </summary>
		Public Sub New()
			MyBase.New()

		End Sub
		
		''' <summary>
		''' connectionName is passed unchanged to the base adapter, which then uses that named
		''' connection.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub

	End Class
End Namespace
