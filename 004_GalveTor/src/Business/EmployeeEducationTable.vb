#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data.SqlProvider
Imports System

Imports GalveTor.Data

Namespace Business
	#End Region

	''' <summary>
	''' The EmployeeEducationTable object represents the EmployeeEducation table
	''' in the database and is used to access records and table meta-data. 
	''' </summary>
	''' <remarks>
	''' The base classes BaseEmployeeEducationTable, BaseEmployeeEducationRecord and BaseEmployeeEducationTableFilter
	''' generated from the EmployeeEducation table schema. Never modify the base classes.
	''' Instead, you specialize the implementation by adding code to the
	''' derived classes - EmployeeEducationTable, EmployeeEducationRecord and EmployeeEducationTableFilter, 
	''' that are regenerated only when the table
	''' structure (schema) changes.
	''' </remarks>
	<Serializable()> _
	Public Class EmployeeEducationTable
    	Inherits BaseEmployeeEducationTable
		Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

		''' <summary>
		''' Serialization writes the helper type, so deserializing returns the shared Instance
		''' instead of a new table.
		''' </summary>
		Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
			info.SetType(GetType(EmployeeEducationTable_SerializationHelper))
		End Sub

		''' <summary>
		''' Private, so no second instance can be created outside this class.
		''' </summary>
		Private Sub New()
		End Sub

	    ''' <summary>
	    ''' Shadows hides any Instance member inherited from the base class. Code reading Instance
	    ''' through the base type does not get this object.
	    ''' </summary>
	    Public Shared Shadows ReadOnly Instance As New EmployeeEducationTable

		<Serializable()> _
		Private Class EmployeeEducationTable_SerializationHelper
			Implements System.Runtime.Serialization.IObjectReference

			''' <summary>
			''' Each deserialized reference is replaced by the singleton.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
				Return EmployeeEducationTable.Instance
			End Function
		End Class
	End Class

 
End Namespace
