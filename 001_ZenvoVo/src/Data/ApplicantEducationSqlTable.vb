' Concrete SQL adapter for applicant education that only exposes its base constructor.
Option Strict On
Imports ZenvoVo.Business


Namespace Data
Public Class ApplicantEducationSqlTable
	Inherits BaseApplicantEducationSqlTable
    Public Sub New()
        MyBase.New()
    End Sub 'New
End Class
End Namespace
