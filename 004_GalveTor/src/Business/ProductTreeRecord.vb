Option Strict On
Option Explicit On
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

	''' <summary>
	''' The ProductTreeRecord class is used to represent a record of the product tree.
	''' </summary>
	<Serializable()> _
    Public Class ProductTreeRecord
        Inherits BaseProductTreeRecord
	
		''' <summary>
		''' Creates a new ProductTreeRecord record instance.
		''' </summary>
		''' <remarks>
		''' <B>Warning:</B> This constructor assigns no values to the ProductTreeRecord record. 
		''' </remarks>
        Public Sub New()
            ' Runs only the parameterless base constructor, so every field of the new record is
            ' left unassigned.
            MyBase.New()
        End Sub
    End Class
End Namespace
