Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' The superclass of MaintenanceBreakdownRecord: binds the record to the MaintenanceBreakdownTable singleton.
    ''' </summary>
    <Serializable()> _
    Public Class BaseMaintenanceBreakdownRecord
        Inherits PrimaryKeyRecord

        Public Shared ReadOnly TableUtils As MaintenanceBreakdownTable = MaintenanceBreakdownTable.Instance

        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub

    End Class

End Namespace
