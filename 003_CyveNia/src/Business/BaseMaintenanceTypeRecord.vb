Imports BaseClasses.Data

Namespace Business

    ''' <summary>
    ''' The superclass of MaintenanceTypeRecord: binds the record to the MaintenanceTypeTable singleton.
    ''' </summary>
    <Serializable()> _
    Public Class BaseMaintenanceTypeRecord
        Inherits PrimaryKeyRecord

        Public Shared ReadOnly TableUtils As MaintenanceTypeTable = MaintenanceTypeTable.Instance

        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub

    End Class

End Namespace
