' Holds one shared ProductTreeTable and keeps it unique across serialization. GetObjectData stores
' no state and swaps the recorded type for a private helper, whose GetRealObject returns the
' shared Instance, so deserializing yields the existing object rather than a copy.
Option Strict On
Option Explicit On

Imports System
Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business

	<Serializable()> _
	Public Class ProductTreeTable 
		Inherits BaseProductTreeTable
		Implements System.Runtime.Serialization.ISerializable, ISingleton

		<Serializable()> _
		Private Class ProductTreeTable_SerializationHelper 
			Implements System.Runtime.Serialization.IObjectReference

			Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject 
				Return ProductTreeTable.Instance 
			End Function
		End Class

		''' <summary>
		''' Built once at type initialization; the private constructor blocks any other instance.
		''' </summary>
		Public Shared ReadOnly Instance As ProductTreeTable = New ProductTreeTable()

		''' <exclude/>
		Private Sub New() 
		End Sub


		''' <exclude/>
		Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData 
			info.SetType(GetType(ProductTreeTable.ProductTreeTable_SerializationHelper))
		End Sub

	End Class

End Namespace
