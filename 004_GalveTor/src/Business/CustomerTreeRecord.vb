Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The CustomerTreeRecord class represents one customer category. It has no base record
	''' class; its values are read through CustomerTreeTable's columns.
	''' </summary>
	<Serializable()> _
	Public Class CustomerTreeRecord
		Inherits PrimaryKeyRecord

		Public Sub New()
			MyBase.New(CustomerTreeTable.Instance)
		End Sub

	End Class
End Namespace
