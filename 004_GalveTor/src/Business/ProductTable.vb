' Turns ProductTable into a singleton. Only the class itself can construct it, and its serialized
' form is a helper that resolves back to the shared Instance.
Imports System
Imports System.ComponentModel

Imports BaseClasses.Data

Namespace Business

<Serializable()> Public Class ProductTable
  Inherits BaseProductTable
  Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

  Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
    info.SetType(GetType(ProductTable_SerializationHelper))
  End Sub

  Private Sub New()
    MyBase.New()
  End Sub

  Public Shared ReadOnly Instance As New ProductTable

  <Serializable()> Private Class ProductTable_SerializationHelper
    Implements System.Runtime.Serialization.IObjectReference

    ''' <summary>
    ''' Runs after deserialization. Returning Instance makes every deserialized reference point at
    ''' the same object in the process.
    ''' </summary>
    Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
      Return ProductTable.Instance
    End Function
  End Class

End Class
End Namespace
