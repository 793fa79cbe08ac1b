#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System.Data.SqlClient

#End Region


Namespace Data


Public Class BaseDistributionSqlTable
    Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter


#Region "Constructors"

    ''' <summary>
    ''' The parameterless form leaves the choice of connection to the base adapter.
    ''' </summary>
    Public Sub New()
    End Sub 'New
    ''' <summary>
    ''' connectionName is passed unchanged to the base adapter.
    ''' </summary>
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub 'New

#End Region

#Region "InsertData"


#End Region  'InsertData

#Region "Side-Effect Processing on Insert"


#End Region  'Side-Effect Processing on Insert

#Region "DeleteData"


#End Region  'DeleteData

#Region "UpdateData"

#End Region  'UpdateData

#Region "SelectData"

#End Region  'SelectData

#Region "Column Definitions"


#End Region  'Column Definitions

End Class

' The class represents the database table
' Distribution.

Public Class DistributionSqlTable
    Inherits BaseDistributionSqlTable


#Region "Constructors"

    ' You can put the initialization code
    ' for this component in this constructor.
    Public Sub New()
        ' Calls the parameterless base constructor, so this table uses whatever connection the
        ' base adapter uses by default.
        MyBase.New()

    End Sub

#End Region  'Constructors

End Class
End Namespace
