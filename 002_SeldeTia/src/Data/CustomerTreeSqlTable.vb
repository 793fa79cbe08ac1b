' Empty subclass of BaseCustomerTreeSqlTable; all table behavior comes from that base class.
Imports Microsoft.VisualBasic
Imports BaseClasses.Data


Namespace Data

Public Class CustomerTreeSqlTable
    Inherits BaseCustomerTreeSqlTable

    Public Sub New()
    End Sub

End Class

End Namespace
