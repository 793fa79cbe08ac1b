Option Strict Off
Option Explicit On

Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data
	
  ' The RecruitingQualificationSqlTable class is intended to encapsulate table specific functionality   
  ' to the RecruitingQualification table.
	Public Class BaseRecruitingQualificationSqlTable
		Inherits DynamicSQLServerAdapter
		
		''' <summary>
		''' Leaves the connection name to the base adapter's default.
		''' </summary>
		Public Sub New() 
			MyBase.New()
		End Sub
		
		''' <summary>
		''' Passes the given connection name straight to DynamicSQLServerAdapter.
		''' </summary>
		Public Sub New(ByVal connectionName As String)
			MyBase.New(connectionName)
		End Sub
		
		
	End Class
	
End Namespace

Namespace Data
	
  ' The RecruitingQualificationSqlTable class is intended to encapsulate table specific functionality   
  ' to the RecruitingQualification table.
	Public Class RecruitingQualificationSqlTable
		Inherits BaseRecruitingQualificationSqlTable
		
		
		''' <summary>
		''' Only the parameterless constructor is exposed here, so a connection name must be
		''' assigned after construction.
		''' </summary>
		Public Sub New() 
			MyBase.New()
		End Sub
		
	End Class
	
End Namespace
