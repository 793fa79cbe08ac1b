' Empty subclass; BaseCorrectiveActionTreeTable.Initialize creates it as that table's data
' adapter.
Imports System
Imports System.Data.SqlClient
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

Public Class CorrectiveActionTreeSqlTable
    Inherits BaseCorrectiveActionTreeSqlTable
End Class

End Namespace
