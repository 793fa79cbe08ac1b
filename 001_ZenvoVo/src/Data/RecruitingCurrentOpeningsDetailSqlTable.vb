Imports System.Data.SqlClient

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data


#Region "BaseRecruitingCurrentOpeningsDetailSqlTable class"

	''' <summary>
	''' SQL Server adapter for the current-openings detail table. It adds only constructors to
	''' DynamicSQLServerAdapter.
	''' </summary>
	Public Class BaseRecruitingCurrentOpeningsDetailSqlTable
		Inherits DynamicSQLServerAdapter

#Region "Public constructors"

		''' <summary>
		''' Constructs a BaseRecruitingCurrentOpeningsDetailSqlTable object.
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' Constructs a BaseRecruitingCurrentOpeningsDetailSqlTable object using the connection name passed in.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub

#End Region

	End Class

#End Region

#Region "RecruitingCurrentOpeningsDetailSqlTable class"

	''' <summary>
	''' Only the parameterless constructor is exposed here. The connection-name overload exists on
	''' the base class alone.
	''' </summary>
	Public Class RecruitingCurrentOpeningsDetailSqlTable
		Inherits BaseRecruitingCurrentOpeningsDetailSqlTable

#Region "Public constructors"

		''' <summary>
		''' Constructs a RecruitingCurrentOpeningsDetailSqlTable object.
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

#End Region

	End Class

#End Region

End Namespace
