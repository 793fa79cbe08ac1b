' Makes InventoryTable a singleton. The private constructor lets only the shared Instance exist,
' and serialization swaps in a helper that resolves back to that Instance when deserialized.
Imports System
Imports System.ComponentModel

Imports BaseClasses.Data

Namespace Business

<Serializable()> Public Class InventoryTable
  Inherits BaseInventoryTable
  Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

  Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
    ' Only the helper type is written, so deserializing yields the helper rather than a copy of
    ' the table.
    info.SetType(GetType(InventoryTable_SerializationHelper))
  End Sub

  Private Sub New()
    MyBase.New()
  End Sub

  Public Shared ReadOnly Instance As New InventoryTable

  <Serializable()> Private Class InventoryTable_SerializationHelper
    Implements System.Runtime.Serialization.IObjectReference

    Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
      Return InventoryTable.Instance
    End Function
  End Class

End Class
End Namespace
