' Serializable record that only defers to its base class constructor.
Namespace Business


<Serializable()> _
Public Class MaintenanceLocationRecord
  Inherits BaseMaintenanceLocationRecord

  Public Sub New()
    MyBase.New()
  End Sub

End Class

End Namespace
