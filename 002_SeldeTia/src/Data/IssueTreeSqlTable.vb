Option Strict On
Option Explicit On

Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data
Imports System
Imports System.Data.SqlClient
Imports System.Web

Imports SeldeTia.Business


Namespace Data
    ''' <summary>
    ''' The SqlDataAdapter subclass which provides data access for the Issue Tree table.
    ''' </summary>
    ''' 
    Public Class IssueTreeSqlTable
    Inherits BaseIssueTreeSqlTable

#Region "Public Methods"
#End Region

    End Class
End Namespace
