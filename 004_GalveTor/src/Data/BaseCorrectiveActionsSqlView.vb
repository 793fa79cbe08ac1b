Imports System.Data.SqlTypes

Imports BaseClasses.Data.SqlProvider

Imports GalveTor.Business

Namespace Data
''' <summary>SqlProvider implementation of the BaseCorrectiveActionsSqlView class, which defines the database specific "List" operation.</summary>
Public Class BaseCorrectiveActionsSqlView
        Inherits DynamicSQLServerAdapter
        
        ''' <summary>Initialize a new instance of the <see cref="BaseCorrectiveActionsSqlView" /> class.</summary>
        Public Sub New()
            
            ' All setup is left to DynamicSQLServerAdapter; this class adds no state of its own.
            MyBase.New()
        End Sub
        
        ''' <summary>Initialize a new instance of the <see cref="BaseCorrectiveActionsSqlView" /> class.</summary>
        Public Sub New(ByVal connectionName As String)
            ' The connection name is passed on unchecked; empty or Nothing is not rejected here.
            MyBase.New(connectionName)
        End Sub
        
    End Class
End Namespace
