' Declares the employee SQL table, adding nothing to its base class.
Namespace Data

Public Class EmployeeSqlTable
    Inherits BaseEmployeeSqlTable
    
End Class
End Namespace
