' Adapter on the dynamic SQL Server base; both constructors pass straight through unchanged.
Imports BaseClasses.Data.SqlProvider

Namespace Data

Public Class BaseIssuesSqlView
  Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

  Public Sub New()
    MyBase.New()
  End Sub

  Public Sub New(ByVal connectionName As String)
    MyBase.New(connectionName)
  End Sub

End Class
End Namespace
