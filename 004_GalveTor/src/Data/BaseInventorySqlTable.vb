Option Strict Off
Option Explicit On 

Imports System
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data


''' <summary>
''' Provides SQL access to data in the Inventory table.
''' </summary>
Public Class BaseInventorySqlTable
	Inherits DynamicSQLServerAdapter

	''' <summary>
    ''' The default constructor
	''' </summary>
    Public Sub New()
        ' This uses the adapter's default connection.
        MyBase.New()
    End Sub ' New

	''' <summary>
    ''' This constructor allows the caller to specify an alternative database connection
	''' </summary>
	''' <param name="connectionName">Specifies the name of the database connection to use.
    ''' See <see cref="BaseClasses.Data.ConnectionManager" /> for more information.
    ''' </param>
    Public Sub New(ByVal connectionName As String)
        ' connectionName selects which named connection ConnectionManager supplies, in place of
        ' the default.
        MyBase.New(connectionName)
    End Sub ' New

End Class ' BaseInventorySqlTable


End Namespace
