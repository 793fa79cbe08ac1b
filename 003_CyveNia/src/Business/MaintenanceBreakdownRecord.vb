Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data.SqlProvider

Namespace Business

    ''
    ' The MaintenanceBreakdownRecord business object (inherits from BaseMaintenanceBreakdownRecord)
    ' </summary>
    <Serializable()> _
    Public Class MaintenanceBreakdownRecord
        Inherits BaseMaintenanceBreakdownRecord

        ''' <summary>
        ''' Empty constructor; all field and column handling comes from
        ''' BaseMaintenanceBreakdownRecord.
        ''' </summary>
        Public Sub New()

        End Sub

    End Class

End Namespace
