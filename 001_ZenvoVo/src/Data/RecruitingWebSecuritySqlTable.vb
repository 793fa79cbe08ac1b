' Exposes BaseRecruitingWebSecuritySqlTable as a public concrete class with a public constructor
' and nothing added.
Imports Microsoft.VisualBasic
Imports System
Imports ZenvoVo.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data


Public Class RecruitingWebSecuritySqlTable
    Inherits BaseRecruitingWebSecuritySqlTable
            
	Public Sub New()
	    MyBase.New()
	End Sub

End Class

End Namespace
