Option Strict On
Option Explicit On


Imports System.Data.SqlClient
Imports BaseClasses.Data.SqlProvider


Namespace Data

''' <summary>
''' Adds only two constructors to DynamicSQLServerAdapter. The one-argument form passes the
''' connection name straight to the base.
''' </summary>
Public Class BaseEmployeePositionTreeSqlTable
  Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

#Region "class constructor"

  ''' <summary>
  ''' Initializes a new instance of the <see cref='BaseEmployeePositionTreeSqlTable'/> class.
  ''' </summary>
  Public Sub New() 
    MyBase.New()
  End Sub
 
  ''' <summary>
  ''' Initializes a new instance of the <see cref='BaseEmployeePositionTreeSqlTable'/> class.
  ''' </summary>
  Public Sub New(ByVal connectionName As String) 
     MyBase.new (connectionName)
  End Sub
#End Region

End Class

End Namespace
