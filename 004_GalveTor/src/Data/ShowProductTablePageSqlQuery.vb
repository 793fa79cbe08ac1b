Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseShowProductTablePageSqlQuery.
''' </summary>
Public Class ShowProductTablePageSqlQuery
	Inherits BaseShowProductTablePageSqlQuery

#Region "Custom Methods"

#End Region

End Class

End Namespace
