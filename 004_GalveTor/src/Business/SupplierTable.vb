' Holds the only SupplierTable object, Instance, which the shared methods and column-name
' properties of BaseSupplierTable use for every query.
Option Strict On
Imports Microsoft.VisualBasic
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

''' <summary>
''' An instance of the Table class.
''' </summary>
<Serializable()> _
Public Class SupplierTable
    Inherits BaseSupplierTable
    Implements ISerializable, ISingleton

#Region "Class Implementation"

    ''' <summary>
    ''' Only the helper type is written, so deserializing a reference to this table gives back the
    ''' shared Instance instead of a copy.
    ''' </summary>
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements ISerializable.GetObjectData
        info.SetType(GetType(SupplierTable_SerializationHelper))
    End Sub

    <Serializable()> Private Class SupplierTable_SerializationHelper
        Implements IObjectReference
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return SupplierTable.Instance
        End Function
    End Class
    ''' <summary>
    ''' MyBase.New calls Initialize. Creating Instance therefore loads the supplier table
    ''' definition, connection name and SQL adapter, once.
    ''' </summary>
    Private Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The singleton instance of the SupplierTable class.
    ''' </summary>
    Public Shared ReadOnly Instance As SupplierTable = New SupplierTable()

#End Region

End Class

End Namespace
