' Holds the qualification table as one shared Instance and makes serialization round-trip to that
' same object. GetObjectData records only a helper type, and the helper's GetRealObject returns
' Instance when the stream is deserialized.
Option Strict On
Imports ZenvoVo.Data
Imports ZenvoVo.Business


Namespace Business
<Serializable()> _
Public Class RecruitingQualificationTable
    Inherits BaseRecruitingQualificationTable
	Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

#Region "Constructor"

	''' <summary>
	''' Private, so Instance is the only table object any code can reach.
	''' </summary>
	Private Sub New()

	End Sub ' New

	Public Shared ReadOnly Instance As RecruitingQualificationTable = New RecruitingQualificationTable()

#End Region


#Region "Serialization"

	' Serialization
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		info.SetType(GetType(RecruitingQualificationTable_SerializationHelper))
	End Sub

	<Serializable()> _
	Private Class RecruitingQualificationTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference

		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			' Every deserialized reference collapses onto the existing singleton instead of
			' creating a new table.
			Return RecruitingQualificationTable.Instance
		End Function

	End Class

#End Region

End Class
End Namespace
