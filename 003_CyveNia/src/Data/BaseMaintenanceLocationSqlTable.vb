' Provides SQL Server data adapters for maintenance locations, with each constructor forwarding
' unchanged to DynamicSQLServerAdapter.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports CyveNia.Business

Namespace Data

Public Class BaseMaintenanceLocationSqlTable
    Inherits DynamicSQLServerAdapter

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub
End Class

''' <summary>
''' Declares only a parameterless constructor, so a connection name cannot be passed when creating
''' this subclass.
''' </summary>
Public Class MaintenanceLocationSqlTable
    Inherits BaseMaintenanceLocationSqlTable

    Public Sub New()
        MyBase.New()
    End Sub

End Class

End Namespace
