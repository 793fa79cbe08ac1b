Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data

Namespace Business

    Partial Public Class EquipmentCalibrationTable

    End Class

End Namespace
