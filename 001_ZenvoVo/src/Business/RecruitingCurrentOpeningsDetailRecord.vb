' Concrete, serializable record for current-openings detail rows; it only makes its base record's
' constructor public.
#Region " Imports "

Option Strict On
Imports System
Imports BaseClasses.Data
Imports ZenvoVo.Data
Imports ZenvoVo.Business

#End Region

Namespace Business
<Serializable()> _
Public Class RecruitingCurrentOpeningsDetailRecord
	Inherits BaseRecruitingCurrentOpeningsDetailRecord
    Public Sub New()
        MyBase.New()
    End Sub
End Class
End Namespace
