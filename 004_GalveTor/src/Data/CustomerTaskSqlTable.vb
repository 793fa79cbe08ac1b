' Empty subclass; every member comes from BaseCustomerTaskSqlTable.
Imports BaseClasses.Data

Namespace Data

	Public Class CustomerTaskSqlTable
    Inherits BaseCustomerTaskSqlTable

	End Class

End Namespace
