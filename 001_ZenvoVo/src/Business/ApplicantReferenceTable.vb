' Exposes the applicant reference table as one shared Instance and keeps that singleton intact
' across .NET serialization. Serializing records a helper type in place of the table.
' Deserializing that helper hands back the existing Instance, so no second table object is ever
' produced.
#Region " Imports "

Option Strict On
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data.OrderByItem.OrderDir


#End Region

Namespace Business
<Serializable()> _
Public Class ApplicantReferenceTable
	Inherits BaseApplicantReferenceTable
	Implements System.Runtime.Serialization.ISerializable, ISingleton

#Region "Constructor"

	''' <summary>
	''' Private, so Instance is the only table object other code can reach.
	''' </summary>
	Private Sub New()

	End Sub ' New

	Public Shared ReadOnly Instance As ApplicantReferenceTable = New ApplicantReferenceTable()

#End Region


#Region "Serialization"

	' Serialization
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		' Only the helper type is recorded and no table state is added, so nothing of this
		' object's data is written out.
		info.SetType(GetType(ApplicantReferenceTable_SerializationHelper))
	End Sub

	<Serializable()> _
	Private Class ApplicantReferenceTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			' Every deserialized reference resolves here to the process's shared Instance rather
			' than to a fresh copy.
			Return ApplicantReferenceTable.Instance
		End Function

	End Class

#End Region

End Class

End Namespace
