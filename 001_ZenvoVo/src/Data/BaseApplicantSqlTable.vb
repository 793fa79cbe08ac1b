' Base SQL Server adapter for applicants, built either by the base's parameterless setup or with a
' connection name passed through.
Option Strict On
Imports System
Imports System.Data.SqlClient
Imports BaseClasses.Data


Namespace Data
Public Class BaseApplicantSqlTable
	Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
    Public Sub New()
        MyBase.New()
    End Sub 'New

    Public Sub New(ByVal connectionName As String)
        MyBase.new(connectionName)
    End Sub
End Class
End Namespace
