Imports BaseClasses.Data.SqlProvider

Namespace Data

    ''' <summary>
    ''' The SQL adapter of the MaintenanceMandatoryRequest table; the table sets its connection name.
    ''' </summary>
    Public Class MaintenanceMandatoryRequestSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' The SQL adapter of the MaintenanceMandatoryRequestBreakdown table.
    ''' </summary>
    Public Class MaintenanceMandatoryRequestBreakdownSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' The SQL adapter of the MaintenanceBreakdown table.
    ''' </summary>
    Public Class MaintenanceBreakdownSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

End Namespace
