' Concrete, serializable education record that only makes its base record's constructor public.
Option Strict On
Imports ZenvoVo.Data
Imports ZenvoVo.Business


Namespace Business
<Serializable()> _
Public Class ApplicantEducationRecord
	Inherits BaseApplicantEducationRecord

    Public Sub New()
        MyBase.New()
    End Sub

End Class
End Namespace
