Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseCorrectiveActionSqlTable.
''' </summary>
Public Class CorrectiveActionSqlTable
	Inherits BaseCorrectiveActionSqlTable

#Region "Custom Methods"

#End Region

End Class

End Namespace
