Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

  <Serializable()> _
  Public Class EquipmentMaintenancePlanTable
  Inherits BaseEquipmentMaintenancePlanTable
  implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

    Private Shadows Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
      ' Only the helper type is recorded, with no field data, so deserializing never builds a
      ' second table.
      info.SetType(GetType(EquipmentMaintenancePlanTable_SerializationHelper))
    End Sub

    <Serializable()> _
    private Class EquipmentMaintenancePlanTable_SerializationHelper
      Implements System.Runtime.Serialization.IObjectReference
      Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
        ' Returns the existing singleton, so every deserialized reference is the same object as
        ' Instance.
        Return EquipmentMaintenancePlanTable.Instance
      End Function
    End Class

    ''' <summary>
    ''' Private and empty, so the shared Instance initializer is the only place a table is built;
    ''' the base constructor runs implicitly.
    ''' </summary>
    Private Sub New()
    End Sub

	Public Shared ReadOnly Instance As EquipmentMaintenancePlanTable = New EquipmentMaintenancePlanTable

  End Class

End Namespace
