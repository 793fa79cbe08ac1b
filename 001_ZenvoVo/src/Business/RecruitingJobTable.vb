#Region "Imports statements"

Option Strict On
Imports System
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data

Imports ZenvoVo.Business

#End Region

Namespace Business


#Region "RecruitingJobTable Class"

''' <summary>
''' RecruitingJobTable provides access to the table and records in the database 
''' and is a point for customisation of the field validation code.
''' </summary>
''' <seealso cref="RecruitingJobRecord"></seealso>

<Serializable()> _
Public Class RecruitingJobTable
	Inherits BaseRecruitingJobTable
	Implements ISerializable, ISingleton


    #Region "Singleton Implementation"
    
		''' <summary>
		''' The single shared table object; Shadows hides any Instance member of
		''' BaseRecruitingJobTable.
		''' </summary>
		Public Shared Shadows ReadOnly Instance As RecruitingJobTable = New RecruitingJobTable


    #End Region


    #Region "Custom Serialization"
    
		''' <summary>
		''' Deserialization resolves to the existing Instance rather than a new copy.
		''' </summary>
		<Serializable()> _
		Private Class RecruitingJobTable_SerializationHelper
			Implements IObjectReference

			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return RecruitingJobTable.Instance
			End Function
		End Class

		''' <summary>
		''' Only the helper type is recorded; no table state is written.
		''' </summary>
		Private Overloads Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			info.SetType(GetType(RecruitingJobTable.RecruitingJobTable_SerializationHelper))
		End Sub


		''' <summary>
		''' Private, so Instance stays the only object of this class.
		''' </summary>
		Private Sub New()
			MyBase.New		
		End Sub

    #End Region


End Class
#End Region

End Namespace
