Option Strict On
Option Explicit On
Imports BaseClasses
Imports System.Runtime.Serialization

Namespace Business

	''' <summary>
	''' The SupplierAddressTable class provides the singleton instance of the SupplierAddress table.
	''' </summary>
	<Serializable()> _
	Public Class SupplierAddressTable
        Inherits BaseSupplierAddressTable
        Implements ISingleton, System.Runtime.Serialization.ISerializable

		''' <summary>
		''' A SupplierAddressTable instance that can be used whenever you need a reference to an instance of SupplierAddressTable.
		''' </summary>
        Public Shared ReadOnly Instance As SupplierAddressTable = New SupplierAddressTable()

        ''' <summary>
        ''' The <see cref="GetObjectData" /> method is called when serializing
        ''' a SupplierAddressTable instance using any <see cref="IFormatter"/>
        ''' implementation.
        ''' </summary>
        ''' <param name="info">The serialization information.</param>
        ''' <param name="context">The streaming context.</param>
        Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) _
        Implements ISerializable.GetObjectData

            ' Writes only the helper's type, not this table's state. On deserialization the helper
            ' is swapped for Instance, so no second SupplierAddressTable is created.
            info.SetType(GetType(SupplierAddressTable.SupplierAddressTable_SerializationHelper))
        End Sub

        ''' <summary>
        ''' Private, so Instance is the only object of this class made in code.
        ''' </summary>
        Private Sub New()
        End Sub

		''' <summary>
		''' Used to serialize a SupplierAddressTable instance using any <see cref="IFormatter"/> implementation.
		''' </summary>
		<Serializable()> _
		Private Class SupplierAddressTable_SerializationHelper
			Implements IObjectReference

			''' <summary>
			''' Returns the SupplierAddressTable singleton instance
			''' when deserializing a SupplierAddressTable instance.
			''' </summary>
			''' <param name="context">The streaming context.</param>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object _
			Implements IObjectReference.GetRealObject

				' Hands back the existing singleton, so nothing from the serialized copy is
				' carried over.
				Return SupplierAddressTable.Instance
			End Function

		End Class

	End Class

End Namespace
