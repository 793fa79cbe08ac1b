Namespace Business

    ''' <summary>
    ''' The MaintenanceMandatoryRequestRecord business object; its fields come from
    ''' BaseMaintenanceMandatoryRequestRecord.
    ''' </summary>
    <Serializable()> _
    Public Class MaintenanceMandatoryRequestRecord
        Inherits BaseMaintenanceMandatoryRequestRecord

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
