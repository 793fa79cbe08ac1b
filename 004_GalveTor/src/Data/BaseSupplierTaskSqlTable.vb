Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System.Data.SqlClient

Namespace Data
	''' <summary>
	''' The generated superclass for the <see cref="SupplierTaskSqlTable"></see> class.
	''' </summary>
	''' <remarks>
	''' The methods in this table use SQL Server statements embedded as strings into the 
	''' code. The DataProvider property on your <see cref="BaseApplication"></see> object must be set to
	''' the instance of the ADODataProvider object.
	''' 
	''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
	''' use the methods of the <see cref="Business.SupplierTaskTable"></see> class.
	''' </remarks>
	''' <seealso cref="Business.SupplierTaskTable"></seealso>
	''' <seealso cref="Business.BaseSupplierTaskRecord"></seealso>

Public Class BaseSupplierTaskSqlTable
		Inherits DynamicSQLServerAdapter
		''' <summary>
		''' Creates an instance that uses the default connection.
		''' </summary>
		Public Sub New()
			' No connection name is given, so the adapter uses its default connection.
			MyBase.New()
		End Sub

		''' <summary>
		''' Creates an instance that uses the given connection.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			' The connection name goes to the base adapter unchanged; this class adds no check of
			' its own on it.
			MyBase.New(connectionName)
		End Sub


	End Class

End Namespace
