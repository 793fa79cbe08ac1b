#Region "Imports statements"

Imports BaseClasses.Data

#End Region

Namespace Business

''' <summary>
''' The Record class for the <see cref="IssueActionTable"/> Table.
''' </summary>
<Serializable()> _
Public Class IssueActionRecord
    Inherits BaseIssueActionRecord

#Region "Convenience methods to get/set values of fields"

#End Region

#Region "Convenience methods to get field names"

#End Region

End Class

End Namespace
