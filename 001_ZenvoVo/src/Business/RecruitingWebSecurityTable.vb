Imports System.Data.SqlClient


Namespace Business


#Region "RecruitingWebSecurityTable class"

	''' <summary>
	''' Singleton table for web login accounts. Serialization writes a helper type in its place, so
	''' deserializing yields the existing Instance rather than a second table.
	''' </summary>
	<SerializableAttribute()> _
	Public Class RecruitingWebSecurityTable
		Inherits BaseRecruitingWebSecurityTable
		Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

		' This class is a Singleton, reference to the only instance of this class via the Instance property is the only way
		' to gain access to the data in this table.

		Public Shared ReadOnly Instance As RecruitingWebSecurityTable = New RecruitingWebSecurityTable()

		' This is necessary so we provide another object to be serialized instead of this Singleton instance.
		<Serializable()> _
		Private Class RecruitingWebSecurityTable_SerializationHelper
			Implements System.Runtime.Serialization.IObjectReference

			''' <summary>
			''' IObjectReference lets the formatter replace the deserialized helper with the shared
			''' Instance.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
				Return Instance
			End Function
		End Class

		''' <summary>
		''' This gets called take control of the serialization process
		''' </summary>
		Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
			' Instead of serializing this Singleton class we will just serialize a marker class that 
			' will link with the instance when deserializing
			info.SetType(GetType(RecruitingWebSecurityTable_SerializationHelper))
		End Sub

		''' <summary>
		''' Private, so the Shared Instance field is the only place an object of this class is
		''' created.
		''' </summary>
		Private Sub New()
		End Sub

	End Class

#End Region

End Namespace
