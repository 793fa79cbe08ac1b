Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The base class of EmployeeRecord: binds each record to the one EmployeeTable object.
	''' </summary>
	<Serializable()> _
	Public Class BaseEmployeeRecord
		Inherits PrimaryKeyRecord

		Public Shared ReadOnly TableUtils As EmployeeTable = EmployeeTable.Instance

		Protected Sub New()
			MyBase.New(TableUtils)
		End Sub

		Protected Sub New(ByVal record As PrimaryKeyRecord)
			MyBase.New(record, TableUtils)
		End Sub

	End Class
End Namespace
