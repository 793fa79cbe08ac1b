' Keeps a single shared EquipmentTable in Instance and stops serialization from making a second
' one. GetObjectData writes only the helper type. On deserialization the helper's GetRealObject
' hands back Instance, so every copy turns into the one object.
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data

Namespace Business

    ''
    ' The EquipmentTable is an extension of the BaseEquipmentTable object
    '</summary>
    <Serializable()> _
    Public Class EquipmentTable
        Inherits BaseEquipmentTable
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

        Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
            ' No field values are added to info, so the stream holds only the helper type and
            ' nothing of this table's state is saved or restored.
            info.SetType(GetType(EquipmentTable.EquipmentTable_SerializationHelper))
        End Sub

        ''' <summary>
        ''' Private, so Instance is the only object the class creates.
        ''' </summary>
        Private Sub New()

        End Sub

        Public Shared ReadOnly Instance As EquipmentTable = New EquipmentTable()

        <Serializable()> _
        Private Class EquipmentTable_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference

            Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
                Return EquipmentTable.Instance
            End Function

            Public Sub New()

            End Sub
        End Class

#Region "Table Filters"

#End Region

    End Class

End Namespace
