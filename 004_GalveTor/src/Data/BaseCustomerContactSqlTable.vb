' Provides a SQL Server adapter for customer contacts. Its constructors pass either nothing or a
' connection name straight to DynamicSQLServerAdapter.
#Region "Imports statements"

Option Strict On
Imports System
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


#End Region


Namespace Data
	
#Region "Base Table"

Public Class BaseCustomerContactSqlTable
	Inherits DynamicSQLServerAdapter
	
    Public Sub New()
        MyBase.New()
    End Sub
    
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub
    
End Class

#End Region

End Namespace
