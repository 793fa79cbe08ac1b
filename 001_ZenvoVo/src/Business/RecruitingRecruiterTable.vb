Imports System.Runtime.Serialization
Imports ZenvoVo.Data

Namespace Business

	'
	' RecruitingRecruiterTable class is an implementation of the BaseRecruitingRecruiterTable class.
	' This class implements functions to retrieve RecruitingRecruiterRecord records from the RecruitingRecruiter table. This class is 
	' a singleton.
	'
	<Serializable()> _
	Public Class RecruitingRecruiterTable
		Inherits BaseRecruitingRecruiterTable
		
		Implements ISerializable
		Implements BaseClasses.ISingleton

	    ''' <summary>
	    ''' Serialization writes the helper type in place of this table, so deserializing resolves
	    ''' to the shared Instance and never builds a second copy.
	    ''' </summary>
	    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
		    info.SetType(GetType(RecruitingRecruiterTable_SerializationHelper))
	    End Sub

		' Make the constructor private to make this class singleton
		Private Sub New()
		End Sub

		' Create a read-only instance of the RecruitingRecruiterTable class.
		Public Shared ReadOnly Instance As RecruitingRecruiterTable = new RecruitingRecruiterTable()

		''' <summary>
		''' Private and stateless; it exists only to stand in for the table during serialization.
		''' </summary>
		<Serializable()> _
		Private Class RecruitingRecruiterTable_SerializationHelper
			Implements IObjectReference
			''' <summary>
			''' Returns the existing singleton whatever the stream held.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return RecruitingRecruiterTable.Instance
			End Function
		End Class

	End Class
	
End Namespace
