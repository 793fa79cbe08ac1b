Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' The superclass of MaintenanceLocationRecord: binds the record to the MaintenanceLocationTable singleton.
    ''' </summary>
    <Serializable()> _
    Public Class BaseMaintenanceLocationRecord
        Inherits PrimaryKeyRecord

        Public Shared ReadOnly TableUtils As MaintenanceLocationTable = MaintenanceLocationTable.Instance

        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub

    End Class

End Namespace
