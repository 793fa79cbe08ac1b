' Declares the concrete recruiting-job table class, adding only a parameterless constructor to its
' base.
#Region "Imports statements"

Option Strict On
Option Explicit On


Imports BaseClasses.Data.SqlProvider

Imports ZenvoVo.Business

#End Region


#Region "SqlTable Class"

Namespace Data


Public Class RecruitingJobSqlTable
        Inherits BaseRecruitingJobSqlTable

#Region "Constructors"

        Public Sub New()

            ' Constructors are not inherited in VB, so this class has no connection-name
            ' constructor.
            MyBase.New()

        End Sub

#End Region ' End of Constructors
    End Class


End Namespace


#End Region
