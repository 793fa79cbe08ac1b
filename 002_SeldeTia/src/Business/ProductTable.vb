#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System
Imports System.Data.SqlTypes

Imports SeldeTia.Business

#End Region

Namespace Business


''' <summary>
''' The ProductTable class is intended to encapsulate high-level logic in 
''' dealing with the Product_ table.
''' </summary>
<Serializable()> _
    Public Class ProductTable
        Inherits BaseProductTable

        Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "ISerializable Implementation"

        ''' <summary>
        ''' For internal use only.
        ''' </summary>
        Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData

            'By default TableClass singleton classes serialize to a (%Table Name%)_SerializationHelper class that resolves to the singleton instance 
            'You can improve serialization performance by overriding this function and use SerializationInfo.AddValue to store important instance state 
            info.SetType(GetType(ProductTable.ProductTable_SerializationHelper))
        End Sub

        ''' <summary>
        ''' GetObjectData writes this helper type in place of the table, so none of the table's
        ''' instance state is serialized.
        ''' </summary>
        <Serializable()> _
        Private Class ProductTable_SerializationHelper
            Implements System.Runtime.Serialization.IObjectReference

            ''' <summary>
            ''' Deserializing resolves to ProductTable.Instance. A deserialized reference is always
            ''' the existing singleton, never a second copy, and any state added to the table is not
            ''' carried through.
            ''' </summary>
            Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
                'Resolve to the singleton instance of ProductTable
                Return ProductTable.Instance
            End Function

        End Class

#End Region
#Region "Private Constructor and Singleton Factory Instance model"

        ''' <summary>
        ''' For internal use only.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Returns the one and only static instance of the ProductTable singleton.
        ''' </summary>
        ''' <remarks>ProductTable is a singleton class.  Use ProductTable.Instance to get
        ''' the singleton instance.</remarks>
        Public Shared ReadOnly Instance As New ProductTable()


#End Region

    End Class
    'End of class

End Namespace
