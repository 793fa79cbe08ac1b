#Region "Namespace Imports"
Imports System
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
#End Region

Namespace Business

	''' <summary>
	''' Provides access to the schema information and record data of the Applicant_Education table.
	''' </summary>
	''' <remarks>
	''' This class is a singleton; use the <see cref="ApplicantEducationTable.Instance"></see> field.
	''' </remarks>

	<Serializable()> _
	Public Class ApplicantEducationTable
		Inherits BaseApplicantEducationTable
		Implements ISerializable, ISingleton

		''' <summary>
		''' Only the helper type is recorded, not the table's state, so the stream never carries the
		''' table definition.
		''' </summary>
		Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			info.SetType(GetType(ApplicantEducationTable_SerializationHelper))
		End Sub

		''' <summary>
		''' Private so that Instance stays the only table object built through this class.
		''' </summary>
		Private Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' This is the singleton instance of this table.
		''' </summary>
		Public Shared ReadOnly Instance As ApplicantEducationTable = New ApplicantEducationTable()

		''' <summary>
		''' Resolves a deserialized table back to the singleton instance.
		''' </summary>
		<Serializable()> _
		Private Class ApplicantEducationTable_SerializationHelper
			Implements IObjectReference

			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				' Deserialization resolves to the existing singleton, so no second table instance
				' appears.
				Return ApplicantEducationTable.Instance
			End Function

			Public Sub New()
			End Sub
		End Class

	End Class

End Namespace
