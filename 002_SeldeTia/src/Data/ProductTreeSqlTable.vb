' Adds no members; all behavior comes from the inherited BaseProductTreeSqlTable.
Imports Microsoft.VisualBasic
Imports System
Imports SeldeTia.Business

Namespace Data

Public Class ProductTreeSqlTable
	Inherits BaseProductTreeSqlTable


End Class 'ProductTreeSqlTable

End Namespace 'SeldeTia.Data
