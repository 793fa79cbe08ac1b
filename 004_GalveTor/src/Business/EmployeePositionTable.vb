' Gives a single shared EmployeePositionTable built on BaseEmployeePositionTable. Serializing
' writes only a helper type, and deserializing that helper returns the existing Instance, so the
' table object stays unique.
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

  <Serializable()> _
  Public Class EmployeePositionTable
  Inherits BaseEmployeePositionTable
  implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

    Private Shadows Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
      info.SetType(GetType(EmployeePositionTable_SerializationHelper))
    End Sub

    <Serializable()> _
    private Class EmployeePositionTable_SerializationHelper
      Implements System.Runtime.Serialization.IObjectReference
      ''' <summary>
      ''' The helper implements IObjectReference, so after deserializing the formatter calls this
      ''' method and uses the returned Instance in place of the helper. Every reference then points
      ''' to the one object.
      ''' </summary>
      Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
        Return EmployeePositionTable.Instance
      End Function
    End Class

    Private Sub New()
    End Sub

	Public Shared ReadOnly Instance As EmployeePositionTable = New EmployeePositionTable

  End Class


End Namespace
