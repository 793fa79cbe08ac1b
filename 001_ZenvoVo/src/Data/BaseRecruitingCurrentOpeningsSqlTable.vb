' A SQL Server adapter class with no behaviour of its own. Both constructors defer to
' DynamicSQLServerAdapter, one passing a connection name.
Option Strict On
Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data.SqlProvider
Imports ZenvoVo.Business
Imports BaseClasses.Data

Namespace Data
  
Public Class BaseRecruitingCurrentOpeningsSqlTable
    Inherits DynamicSQLServerAdapter

    
    Public Sub New()
        MyBase.new()
    End Sub

    Public Sub New(ByVal connectionName As String)
        MyBase.new(connectionName)
    End Sub

   
End Class
 
End Namespace
