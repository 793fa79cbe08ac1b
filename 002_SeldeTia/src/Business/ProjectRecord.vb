#Region "Imports statements"

Imports BaseClasses.Data

#End Region

Namespace Business

''' <summary>
''' The Record class for the <see cref="ProjectTable"/> Table.
''' </summary>
<Serializable()> _
Public Class ProjectRecord
    Inherits BaseProjectRecord

#Region "Convenience methods to get/set values of fields"

#End Region

#Region "Convenience methods to get field names"

#End Region

End Class

End Namespace
