' Wraps the SQL Server dynamic SQL adapter without adding behaviour; both constructors only
' forward to the base adapter.
Imports System
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

  Public Class BaseCorrectiveActionSqlTable
    Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

    Public Sub New()
      MyBase.New()
    End Sub

    ''' <summary>
    ''' The connection name goes to the base unchecked.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
      MyBase.New(connectionName)
    End Sub

  End Class
End Namespace
