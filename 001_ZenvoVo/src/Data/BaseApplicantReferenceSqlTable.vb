' Declares the SQL Server adapter pair for the ApplicantReference table, adding nothing beyond
' DynamicSQLServerAdapter's behaviour.
Option Strict On

Imports Microsoft.Win32

Imports BaseClasses.Data.SqlProvider

Namespace Data

    Public Class BaseApplicantReferenceSqlTable
        Inherits DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class

    ''' <summary>
    ''' Offers only the parameterless constructor, so a connection name cannot be passed when it is
    ''' created.
    ''' </summary>
    Public Class ApplicantReferenceSqlTable
        Inherits BaseApplicantReferenceSqlTable

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
