' Declares no members of its own, so all behaviour is inherited from
' BaseEmployeePositionTreeSqlTable.
Imports BaseClasses.Data

Namespace Data

	Public Class EmployeePositionTreeSqlTable
    Inherits BaseEmployeePositionTreeSqlTable

	End Class

End Namespace
