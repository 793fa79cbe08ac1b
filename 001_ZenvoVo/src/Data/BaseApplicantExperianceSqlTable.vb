Option Strict On
Imports System
Imports System.Data.SqlTypes
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Data

''' <summary>
''' Contains common database functionality for the ApplicantExperianceSqlTable type.
''' </summary>
Public Class BaseApplicantExperianceSqlTable
    Inherits DynamicSQLServerAdapter

    ''' <summary>
    ''' No connection name is passed, so the base adapter's parameterless constructor decides the
    ''' connection.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The name is handed to the base adapter unchanged.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub

End Class

''' <summary>
''' Contains database functionality for the ApplicantExperianceSqlTable type.
''' </summary>
Public Class ApplicantExperianceSqlTable
    Inherits BaseApplicantExperianceSqlTable

End Class

End Namespace
