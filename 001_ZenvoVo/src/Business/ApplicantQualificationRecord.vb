' Serializable business record with no members of its own; all of its fields and behaviour come
' from BaseApplicantQualificationRecord.
Option Strict On
Imports System
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util
Imports ZenvoVo.Data

Namespace Business


<Serializable()> _
Public Class ApplicantQualificationRecord
        Inherits BaseApplicantQualificationRecord
	
	
End Class

End Namespace
