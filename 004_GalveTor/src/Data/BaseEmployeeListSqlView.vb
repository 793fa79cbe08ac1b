' Adds nothing to DynamicSQLServerAdapter; both constructors forward to the base, with or without
' a connection name.
Namespace Data

#Region "Root Database View Base Generated Class -  EmployeeListSqlView"

    Public Class BaseEmployeeListSqlView
        Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub

    End Class

#End Region

End Namespace
