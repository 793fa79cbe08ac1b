' Declares the SQL Server adapter pair for the RecruitingJobQualification table; both classes
' inherit all query behaviour from DynamicSQLServerAdapter.
Option Strict On

Imports Microsoft.Win32

Imports BaseClasses.Data.SqlProvider

Namespace Data

    Public Class BaseRecruitingJobQualificationSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class

    ''' <summary>
    ''' Exposes only the parameterless constructor, so a connection name cannot be supplied at
    ''' creation.
    ''' </summary>
    Public Class RecruitingJobQualificationSqlTable
        Inherits BaseRecruitingJobQualificationSqlTable

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
