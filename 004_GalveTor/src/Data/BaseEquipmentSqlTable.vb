Option Strict On
Imports System
Imports BaseClasses.Data.SqlProvider

Namespace Data
 
#Region "BaseEquipmentSqlTable (Generated from BaseSqlTableClass.vb.tmpl)"
	''' <summary>
	''' BaseEquipmentSqlTable implements the SqlTable for the Equipment table.
	''' </summary>
    Public Class BaseEquipmentSqlTable
        Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
    
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Lets the adapter start with a named connection.
        ''' </summary>
        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub

    End Class
#End Region

#Region "EquipmentSqlTable"

    ''' <summary>
    ''' An instance of the EquipmentSqlTable class is used to perform database
    ''' operations on the Equipment table.
    ''' </summary>
    Public Class EquipmentSqlTable
        Inherits BaseEquipmentSqlTable
    
        ''' <summary>
        ''' Only a parameterless constructor is exposed, so a connection name has to be assigned
        ''' after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

    End Class
#End Region

End Namespace
