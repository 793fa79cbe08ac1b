Option Strict On
Option Explicit On
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The ProductRevisionRecord class is used to represent the Revision record for the Product.
	''' </summary>
	<Serializable()> _
	Public Class ProductRevisionRecord
		Inherits BaseProductRevisionRecord
	
		''' <summary>
		''' Creates a new ProductRevisionRecord record instance.
		''' </summary>
		''' <remarks>
		''' <B>Warning:</B> This constructor assigns no values to the ProductRevisionRecord record. 
		''' You probably want to call the ProductRevisionTable.CreateNewRecord method instead.
		''' </remarks>
		Public Sub New()
			' Runs only the parameterless base constructor, so the new record starts with no field
			' values assigned.
			MyBase.New()
		End Sub
	
    End Class
End Namespace
