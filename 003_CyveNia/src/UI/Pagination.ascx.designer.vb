Namespace UI
Partial Public Class Pagination
End Class
End Namespace
