Imports System
Imports SeldeTia.Business
Imports BaseClasses.Data.SqlProvider


Namespace Data
    
'This is the base class for the IssueActionSqlTable class.
Public Class BaseIssueActionSqlTable
	Inherits DynamicSQLServerAdapter

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Uses the named connection; the parameterless constructor leaves the choice of connection to
	''' DynamicSQLServerAdapter.
	''' </summary>
	Public Sub New(connectionName As String)
		MyBase.New(connectionName)
	End Sub	

End Class
	
'This class is used to execute SQL directly against the database rather than go through the business logic tier.
Public Class IssueActionSqlTable
	Inherits BaseIssueActionSqlTable

End Class

End Namespace
