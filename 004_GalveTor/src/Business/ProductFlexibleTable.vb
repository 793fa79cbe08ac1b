Option Strict On
Option Explicit On
Imports BaseClasses
Imports System.Runtime.Serialization

Namespace Business

	''' <summary>
	''' The ProductFlexibleTable class provides the singleton instance of the ProductFlexible table.
	''' </summary>
	<Serializable()> _
	Public Class ProductFlexibleTable
        Inherits BaseProductFlexibleTable
        Implements ISingleton, System.Runtime.Serialization.ISerializable

		''' <summary>
		''' A ProductFlexibleTable instance that can be used whenever you need a reference to an instance of ProductFlexibleTable.
		''' </summary>
        Public Shared ReadOnly Instance As ProductFlexibleTable = New ProductFlexibleTable()

        ''' <summary>
        ''' The <see cref="GetObjectData" /> method is called when serializing
        ''' a ProductFlexibleTable instance using any <see cref="IFormatter"/>
        ''' implementation.
        ''' </summary>
        ''' <param name="info">The serialization information.</param>
        ''' <param name="context">The streaming context.</param>
        Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) _
        Implements ISerializable.GetObjectData

            ' Writes only the helper's type, not this table's state. On deserialization the helper
            ' is swapped for Instance, so no second ProductFlexibleTable is created.
            info.SetType(GetType(ProductFlexibleTable.ProductFlexibleTable_SerializationHelper))
        End Sub

        ''' <summary>
        ''' Private, so Instance is the only object of this class made in code.
        ''' </summary>
        Private Sub New()
        End Sub

		''' <summary>
		''' Used to serialize a ProductFlexibleTable instance using any <see cref="IFormatter"/> implementation.
		''' </summary>
		<Serializable()> _
		Private Class ProductFlexibleTable_SerializationHelper
			Implements IObjectReference

			''' <summary>
			''' Returns the ProductFlexibleTable singleton instance
			''' when deserializing a ProductFlexibleTable instance.
			''' </summary>
			''' <param name="context">The streaming context.</param>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object _
			Implements IObjectReference.GetRealObject

				' Hands back the existing singleton, so nothing from the serialized copy is
				' carried over.
				Return ProductFlexibleTable.Instance
			End Function

		End Class

	End Class

End Namespace
