' Declares a SQL Server adapter subclass that adds no queries of its own; its two constructors
' only pick which connection the inherited adapter uses, either the base default or one named by
' the caller.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Data

#End Region


Namespace Data


  Public Class BaseShowProductTablePageSqlQuery
    Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
  
#Region "Shared Routines"
		
#End Region		
	#Region "Constructors"

    '''<summary>
    ''' Constructor.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Constructor
    ''' </summary>
    ''' <param name="connectionName">A specific connection name to use.</param>
    Public Sub New(ByVal connectionName As String)

      ' Forwards the caller's connection name unchanged to the base adapter constructor.
      MyBase.New(connectionName)
    End Sub
	
#End Region

#Region "Delegate Methods"

  
#End Region

  End Class

End Namespace
