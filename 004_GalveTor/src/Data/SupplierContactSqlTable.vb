Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseSupplierContactSqlTable.
''' </summary>
Public Class SupplierContactSqlTable
	Inherits BaseSupplierContactSqlTable

#Region "Custom Methods"

#End Region

End Class

End Namespace
