#Region "Imports statements"

Option Strict On
Option Explicit On


Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
Imports CyveNia.Business


#End Region


Namespace Business


''' <summary>
''' Provides access to the MaintenanceType table through its single shared instance.
''' </summary>
''' <remarks>
''' Use <see cref="MaintenanceTypeTable.Instance"></see> to obtain the instance of this class.
''' </remarks>
''' <seealso cref="BaseMaintenanceTypeTable"></seealso>
<System.Serializable()> Public Class MaintenanceTypeTable
        Inherits BaseMaintenanceTypeTable
        Implements ISerializable, ISingleton


#Region "ISerializable Members"

    ''' <summary>
    ''' Serializes the table as a reference to the shared instance.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        ' Only the helper type is recorded, with no field data. On deserialization the helper
        ' hands back Instance, so no second table object is created.
        info.SetType(GetType(MaintenanceTypeTable_SerializationHelper))
    End Sub

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Private, so Instance stays the only object of this class.
    ''' </summary>
    Private Sub New()
    End Sub

#End Region

#Region "Singleton instance"

    Public Shared ReadOnly Instance As MaintenanceTypeTable = New MaintenanceTypeTable()

#End Region

#Region "Serialization helper"

    ''' <summary>
    ''' Resolves a deserialized table to the shared instance.
    ''' </summary>
    <System.Serializable()> Private Class MaintenanceTypeTable_SerializationHelper
        Implements IObjectReference

        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            ' Returns the existing shared table in place of the deserialized helper.
            Return MaintenanceTypeTable.Instance
        End Function

    End Class

#End Region

End Class

End Namespace
