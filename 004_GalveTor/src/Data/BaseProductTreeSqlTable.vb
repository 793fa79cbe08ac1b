Option Strict On
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business

Namespace Data

    ''' <summary>
    ''' The base sql provider for the <see cref="ProductTreeTable"></see> table.
    ''' </summary>
Public Class BaseProductTreeSqlTable
	Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

	#Region "Constructors..."

	''' <summary>
	''' This constructor uses the default connection.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' This constructor is used to support a constant connection string.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		MyBase.New(connectionName)
	End Sub

	#End Region

End Class
End Namespace
