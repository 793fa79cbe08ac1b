Imports System
Imports SeldeTia.Business
Imports BaseClasses.Data.SqlProvider


Namespace Data

'This class is used to execute SQL directly against the database rather than go through the business logic tier.
Public Class IssueSqlTable
	Inherits DynamicSQLServerAdapter

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub New(connectionName As String)
		MyBase.New(connectionName)
	End Sub

End Class

End Namespace
