#Region "Import Statements"
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports ZenvoVo.Business
Imports System.Data.SqlClient
#End Region


Namespace Data

	''' <summary>
	''' This is the base class for all SQL table classes for ApplicantEducationSqlTable tables.
	''' </summary>
	
	Public Class BaseApplicantEducationSqlTable
		Inherits DynamicSQLServerAdapter
	
		''' <summary>
		''' Initializes a new instance of this class.
		''' </summary>
		Public Sub New()
			' The table's Initialize creates the adapter without arguments and assigns
			' ConnectionName right after, so this form relies on that later assignment.
			MyBase.New()
		End Sub

		''' <summary>
		''' Initializes a new instance of this class with a specified data-connection.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			' connectionName picks the configured data connection this adapter talks to.
			MyBase.New(connectionName)
		End Sub
	End Class
	
End Namespace
