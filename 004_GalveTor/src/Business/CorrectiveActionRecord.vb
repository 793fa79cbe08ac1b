' Defines an empty record subclass and a singleton table class. Serializing the table writes only
' a helper type, and deserializing that helper hands back the shared Instance instead of building
' a second table.
Imports System
Imports System.ComponentModel

Imports BaseClasses.Data

Namespace Business

<Serializable()> Public Class CorrectiveActionRecord
  Inherits BaseCorrectiveActionRecord

End Class

<Serializable()> Public Class CorrectiveActionTreeTable
  Inherits BaseCorrectiveActionTreeTable
  Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

  Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
    ' No values are added to info, so none of the table's state is written and only the helper
    ' type is recorded.
    info.SetType(GetType(CorrectiveActionTreeTable_SerializationHelper))
  End Sub

  Private Sub New()
    MyBase.New()
  End Sub

  ''' <summary>
  ''' Because the constructor is private, this field holds the only instance the class creates.
  ''' </summary>
  Public Shared ReadOnly Instance As New CorrectiveActionTreeTable

  <Serializable()> Private Class CorrectiveActionTreeTable_SerializationHelper
    Implements System.Runtime.Serialization.IObjectReference

    Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
      Return CorrectiveActionTreeTable.Instance
    End Function
  End Class

End Class
End Namespace
