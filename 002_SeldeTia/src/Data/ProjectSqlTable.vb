' Adds no members; all behavior comes from the inherited BaseProjectSqlTable.
Imports Microsoft.VisualBasic
Imports System
Imports SeldeTia.Business

Namespace Data

Public Class ProjectSqlTable
	Inherits BaseProjectSqlTable


End Class 'ProjectSqlTable

End Namespace 'SeldeTia.Data
