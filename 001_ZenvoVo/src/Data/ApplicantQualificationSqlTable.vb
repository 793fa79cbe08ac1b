Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

	''' <summary>
	''' SQL Server adapter for applicant qualifications. It adds only constructors to
	''' DynamicSQLServerAdapter.
	''' </summary>
	Public Class BaseApplicantQualificationSqlTable
		Inherits DynamicSQLServerAdapter

#Region "Public constructors"

		''' <summary>
		''' Constructs a BaseApplicantQualificationSqlTable object.
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' Constructs a BaseApplicantQualificationSqlTable object using the connection name passed in.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub

#End Region

	End Class

	''' <summary>
	''' Only the parameterless constructor is exposed here. A connection name can be passed only
	''' through the base class.
	''' </summary>
	Public Class ApplicantQualificationSqlTable
		Inherits BaseApplicantQualificationSqlTable

#Region "Public constructors"
		''' <summary>
		''' Constructs a ApplicantQualificationSqlTable object.
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

#End Region

	End Class

End Namespace
