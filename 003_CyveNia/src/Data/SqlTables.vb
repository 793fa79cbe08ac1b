' Declares SQL Server table adapters built on the library's dynamic adapter. A base class passes
' either nothing or a connection name to that adapter, and thin subclasses add only parameterless
' constructors.
Option Strict On

#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports System.Data.SqlClient

#End Region

Namespace Data

#Region "DynamicSQLTables Class"

    Public Class BaseMaintenanceTypeSqlTable
        Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter

        Public Sub New()
            MyBase.New()
                    
        End Sub
        
        ''' <summary>
        ''' The connection name is handed unchanged to the base adapter. It is only reachable
        ''' through this class, because VB constructors are not inherited.
        ''' </summary>
        Public Sub New(Byval connectionName As String)
            MyBase.New(connectionName)
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Only the parameterless constructor is declared, so callers of this subclass cannot choose a
    ''' connection name.
    ''' </summary>
    Public Class MaintenanceTypeSqlTable
        Inherits BaseMaintenanceTypeSqlTable

        Public Sub New()
            MyBase.New()        
        End Sub
    End Class
    
    Public Class CustomerSqlTable
        Inherits BaseCustomerSqlTable

        Public Sub New()
            MyBase.New()        
        End Sub
    End Class
    
    
#End Region
    
End Namespace
