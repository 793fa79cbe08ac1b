' Defines a DynamicSQLServerAdapter subclass that adds no members. It only forwards its
' parameterless and named-connection constructors to the base class.
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports System
Imports SeldeTia.Business

Namespace Data

  Public Class BaseIssueTreeSqlTable
    Inherits DynamicSQLServerAdapter

'*************************************************************************************
'* Constructors
'*************************************************************************************

    Public Sub New()
      MyBase.New()
    End Sub


    ''' <summary>
    ''' The connection name is passed through unchanged.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
      MyBase.New(connectionName)
    End Sub

 
  End Class
 

End Namespace
