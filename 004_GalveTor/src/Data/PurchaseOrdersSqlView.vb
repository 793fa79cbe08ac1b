' Declares the purchase orders SQL view accessor as a thin subclass of a dynamic SQL Server
' adapter, adding no members of its own; all data access behaviour is inherited.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlClient
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


#End Region

  
Namespace Data
  
'  The interface for accessing PurchaseOrdersSqlView
'
Public Class PurchaseOrdersSqlView

    Inherits BasePurchaseOrdersSqlView

#Region "Constructors"

    Public Sub New()
        MyBase.New
    End Sub

#End Region

End Class
  
Public Class BasePurchaseOrdersSqlView
        Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

#Region "Contructors"
  
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Passes the connection name straight to the adapter; the derived class offers only the
    ''' parameterless form.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub
#End Region
  
End Class
    
End Namespace
