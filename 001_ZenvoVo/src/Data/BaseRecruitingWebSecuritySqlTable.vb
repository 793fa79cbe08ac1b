' Declares a SQL Server adapter for the RecruitingWebSecurity table that only forwards its two
' constructors to DynamicSQLServerAdapter.
Option Strict On


Imports BaseClasses.Data.SqlProvider

Namespace Data

 
    Public Class BaseRecruitingWebSecuritySqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class


End Namespace
