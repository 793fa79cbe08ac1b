Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business
Imports GalveTor.Data

Namespace Data

''' <summary>
''' The generated superclass for the <see cref="EmployeeSqlTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="EmployeeSqlTable"></see> class.
''' </remarks>
''' <seealso cref="EmployeeSqlTable"></seealso>

Public Class BaseEmployeeSqlTable
	Inherits DynamicSQLServerAdapter


#Region "Constructors"

	''' <summary>
	''' Instantiates a new instance of the BaseEmployeeSqlTable class.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Instantiates a new instance of the BaseEmployeeSqlTable class for the given connection.
	''' </summary>
	Public Sub New(ByVal connectionName As String)
		' Hands the connection name to DynamicSQLServerAdapter. The parameterless constructor
		' instead implicitly relies on the base's own parameterless constructor.
		MyBase.New(connectionName)
	End Sub

#End Region

End Class

End Namespace
