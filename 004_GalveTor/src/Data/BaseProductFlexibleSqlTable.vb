' Product flexible SQL adapter that forwards its two constructors, default or named connection, to
' DynamicSQLServerAdapter.
Imports System
Imports BaseClasses.Data.SqlProvider

Namespace Data

    Public Class BaseProductFlexibleSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub

    End Class

End Namespace
