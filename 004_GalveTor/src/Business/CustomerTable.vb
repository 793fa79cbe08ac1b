Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
Imports GalveTor.Business


Namespace Business

  <Serializable()> _
  Public Class CustomerTable
    Inherits BaseCustomerTable
    Implements ISerializable
    Implements BaseClasses.ISingleton

    ' Prevent this class from being
    ' serialized by providing this
    ' ISerializable implementation
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                             ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData

      ' This writes a helper type instead of this object's state. On deserialization the helper is
      ' replaced by the shared Instance, so no second CustomerTable is ever created.
      info.SetType(GetType(CustomerTable_SerializationHelper))
    End Sub

#Region "Singleton"
    ' This is a singleton class so
    ' the class constructor is private
    Private Sub New()

    End Sub

    ' This is the static instance 
    ' of this class
    Public Shared ReadOnly Instance As New CustomerTable()
#End Region

    <Serializable()> _
     Private Class CustomerTable_SerializationHelper
      Implements IObjectReference

      ''' <summary>
      ''' Returns Instance whatever the context, so every deserialized reference points to the one
      ''' shared object.
      ''' </summary>
      Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject

        Return CustomerTable.Instance
      End Function
    End Class

  End Class

End Namespace
