' Concrete SQL adapter for applicants that passes straight through to its base constructor.
Option Strict On
Imports ZenvoVo.Business


Namespace Data
Public Class ApplicantSqlTable
	Inherits BaseApplicantSqlTable
    Public Sub New()
        MyBase.New()
    End Sub 'New
End Class
End Namespace
