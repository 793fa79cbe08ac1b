Imports System
Imports System.Data.SqlTypes

Imports GalveTor.Business

Namespace Business

''' <summary>
''' The generated subclass of the <see cref="BaseCorrectiveActionTreeRecord"></see> class.
''' </summary>
''' <remarks>
''' Use a <see cref="CorrectiveActionTreeRecord"></see> to get and set values of each field as well as
''' retrieving any related data. This class is also used for creating new records in the table.
''' </remarks>
''' <seealso cref="CorrectiveActionTreeTable"></seealso>
<Serializable()> _
Public Class CorrectiveActionTreeRecord
	Inherits BaseCorrectiveActionTreeRecord

#Region " Constructors "

	''' <summary>
	''' Creates a new <see cref="CorrectiveActionTreeRecord"/> instance.
	''' </summary>
	Public Sub New()
	End Sub

#End Region

End Class

End Namespace
