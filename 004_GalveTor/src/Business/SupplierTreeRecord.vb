Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The SupplierTreeRecord class represents one supplier category.
	''' </summary>
	<Serializable()> _
	Public Class SupplierTreeRecord
		Inherits BaseSupplierTreeRecord

		Public Sub New()
			MyBase.New()
		End Sub

	End Class
End Namespace
