Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseSupplierTaskSqlTable.
''' </summary>
Public Class SupplierTaskSqlTable
	Inherits BaseSupplierTaskSqlTable

#Region "Custom Methods"

#End Region

End Class

End Namespace
