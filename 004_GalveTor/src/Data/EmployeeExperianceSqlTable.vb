Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The subclass class associated with the <see cref="BaseEmployeeExperianceSqlTable"></see> class.
''' </summary>
''' <remarks>
''' Use this class to provide additional functionality not present in the superclass.
''' </remarks>
''' <seealso cref="BaseEmployeeExperianceSqlTable"></seealso>

Public Class EmployeeExperianceSqlTable
	Inherits BaseEmployeeExperianceSqlTable

#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the EmployeeExperianceSqlTable class.
	''' </summary>
	Public Sub New()
	End Sub

#End Region

End Class

End Namespace
