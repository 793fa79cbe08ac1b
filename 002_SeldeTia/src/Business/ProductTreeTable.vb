' Keeps a single shared product tree table object, even across serialization. GetObjectData
' records the private helper type in place of this object. On deserialization, the helper's
' GetRealObject returns Instance, so the caller gets the existing object and no second copy is
' built.
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System


Namespace Business

<Serializable()> _
Public Class ProductTreeTable
	Inherits BaseProductTreeTable
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(ProductTreeTable_SerializationHelper))
	End Sub

	<Serializable()> _
	Private Class ProductTreeTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

		Public Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return ProductTreeTable.Instance
		End Function
	End Class

	''' <summary>
	''' Private so that Instance, created once when the type initializes, stays the only object of
	''' this class.
	''' </summary>
	Private Sub New()
	End Sub

	Public Shared ReadOnly Instance As ProductTreeTable = New ProductTreeTable()

End Class 'ProductTreeTable

End Namespace
