Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data

Namespace Business

    <Serializable()> _
    Partial Public Class EquipmentCalibrationTable
        Inherits BaseEquipmentCalibrationTable
        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

        ''' <summary>
        ''' Serialization stores no table data and only records the helper type, so deserializing
        ''' produces a helper object instead of a new table.
        ''' </summary>
        Private Shadows Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
            info.SetType(GetType(EquipmentCalibrationTable_SerializationHelper))
        End Sub

        <Serializable()> _
        Private Class EquipmentCalibrationTable_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference
            ''' <summary>
            ''' The formatter swaps the deserialized helper for the shared Instance, so deserialized
            ''' references resolve to the existing singleton.
            ''' </summary>
            Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
                Return EquipmentCalibrationTable.Instance
            End Function
        End Class

        ''' <summary>
        ''' Being private, this keeps code outside the class from creating tables with New.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Built once during type initialization and never reassigned.
        ''' </summary>
        Public Shared ReadOnly Instance As EquipmentCalibrationTable = New EquipmentCalibrationTable

    End Class

End Namespace
