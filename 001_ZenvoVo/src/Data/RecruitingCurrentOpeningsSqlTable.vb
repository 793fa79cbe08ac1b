#Region "Imports statements"

Option Strict On
Imports BaseClasses
imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System
Imports System.Data.SqlClient
Imports ZenvoVo.Business



#End Region

  
Namespace Data
  
''' <summary>
''' The RecruitingCurrentOpeningsSqlTable provides connection to the SQL database and table Recruiting_Current_Openings.
''' </summary>
Public Class RecruitingCurrentOpeningsSqlTable
	Inherits BaseRecruitingCurrentOpeningsSqlTable
		
#Region "Constructors"

	''' <summary>
	''' Adds nothing to the base class, so connection, table and column handling all come from
	''' BaseRecruitingCurrentOpeningsSqlTable.
	''' </summary>
	Public Sub New()
		MyBase.New()    
	End Sub
	
#End Region


	#Region "Overridden Methods"

	#End Region

#Region "7. Initialize DB expressions for special fields."

#End Region

End Class
  
End Namespace
