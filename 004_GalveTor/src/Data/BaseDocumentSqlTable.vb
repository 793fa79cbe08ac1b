' Ties document table access to SQL Server by deriving from DynamicSQLServerAdapter, using either
' the default connection or a named one.
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System.Data.SqlClient

Namespace Data
	

Public Class BaseDocumentSqlTable
        Inherits DynamicSQLServerAdapter
	

#Region "Constructor"

		Public Sub New()
			MyBase.New
		End Sub

		Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
		End Sub
#End Region


	End Class
End Namespace
