Imports System.Runtime.Serialization

Namespace Business
	
	''' <summary>
	''' The ApplicantTable class is intended to encapsulate table specific information 
	''' for the Applicant table.
	''' </summary>
	<Serializable()> _
	Public Class ApplicantTable
		Inherits BaseApplicantTable
		Implements ISerializable
		Implements BaseClasses.ISingleton
		
		''' <summary>
		''' Private, so Instance is the only ApplicantTable created through this constructor.
		''' </summary>
		Private Sub New
			' There are no other public constructors for the Applicant table 
		End Sub 'New
		
		''' <summary>
		''' Gets the singleton instance of the ApplicantTable class.
		''' </summary>
		Public Shared ReadOnly Instance As ApplicantTable = New ApplicantTable()
		
		#Region "Serialization"
	
		#Region "ISerializable Members"
	
		Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData

			' Only the helper type is recorded. Deserializing therefore yields the existing
			' Instance, not a second table with its own adapter and definition.
			info.SetType(GetType(ApplicantTable.ApplicantTable_SerializationHelper))
			
			' There are no object fields that need to be serialized 

		End Sub
	
		' Special class used to cause the Singleton shared instance to be used 
		' upon deserialization instead of creating a new object 

		<Serializable()> _
		Private Class ApplicantTable_SerializationHelper
			Implements IObjectReference
			
			' This method specifies that the GetRealObject method of this class should 
			' be called by the .NET deserializer once an object of this class has been 
			' deserialized so that the 'real' object can be obtained from the singleton 
			' instance rather than using the object that was deserialized. 
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			
				' Any deserialized reference resolves to the one shared Instance.
				Return ApplicantTable.Instance
			
			End Function
		End Class
		
		#End Region

		#End Region

		#Region "Table Custom Code"
		
		' Custom properties and methods go here 
		
		#End Region

	End Class
End Namespace
