Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.AddEquipmentPage

''' <summary>
''' The new equipment's calibrations; the rows are EquipmentCalibrationTableControlRecordControl.
''' </summary>
Public Class EquipmentCalibrationTableControl
    Inherits BaseApplicationTableControl
End Class

''' <summary>
''' The new equipment's maintenance plans; the rows are EquipmentMaintenancePlanTableControlRecordControl.
''' </summary>
Public Class EquipmentMaintenancePlanTableControl
    Inherits BaseApplicationTableControl
End Class

''' <summary>
''' One maintenance plan row of the new equipment.
''' </summary>
Public Class EquipmentMaintenancePlanTableControlRecordControl
    Inherits BaseApplicationRecordControl
End Class

End Namespace
