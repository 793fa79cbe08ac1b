' Serializable business record for equipment calibration that adds only a public parameterless
' constructor to BaseEquipmentCalibrationRecord.
Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

    <Serializable()> _
    Public Class EquipmentCalibrationRecord
        Inherits BaseEquipmentCalibrationRecord
        
        Public Sub New()
        End Sub
        
    End Class
    
End Namespace
