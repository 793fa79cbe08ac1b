' Declares the product tree SQL table, adding nothing to its base class.
Namespace Data

Public Class ProductTreeSqlTable
    Inherits BaseProductTreeSqlTable
    
End Class
End Namespace
