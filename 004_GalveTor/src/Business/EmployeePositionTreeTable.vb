Imports System.Runtime.Serialization
Imports BaseClasses.Data
Imports BaseClasses

Namespace Business

''' <summary>
''' The Table class for the "EmployeePositionTree" table.
''' </summary>

<Serializable()> _
Public Class EmployeePositionTreeTable
	Inherits BaseEmployeePositionTreeTable
	Implements ISerializable, ISingleton

#Region "ISerializable Members"

	''' <summary>
	''' This helper is written to the stream in place of the table, so deserializing never creates a
	''' second table instance.
	''' </summary>
	<Serializable()> _
	Private Class EmployeePositionTreeTable_SerializationHelper
		Implements IObjectReference

		Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
			' The object produced by deserialization is replaced by the existing shared instance.
			Return EmployeePositionTreeTable.Instance
		End Function

	End Class

	Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
		' Only the helper type is recorded and no field data is added, so none of the table's
		' state is serialized.
		info.SetType(GetType(EmployeePositionTreeTable_SerializationHelper))
	End Sub

#End Region

#Region "Singleton instance"
    ''' <summary>
    ''' Static method to get the singleton instance of the Table.
    ''' </summary>
    ''' <returns>The singleton instance of EmployeePositionTreeTable</returns>
	Public Shared ReadOnly Instance As EmployeePositionTreeTable = New EmployeePositionTreeTable()
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Private constructor to prevent any other instances from being created.
    ''' </summary>
	Private Sub New()
	End Sub
#End Region


#Region "Convenience methods to get field names"

#End Region


End Class
End Namespace
