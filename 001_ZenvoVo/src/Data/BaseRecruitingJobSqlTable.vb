' Declares a recruiting-job SQL Server adapter that inherits all behaviour from
' DynamicSQLServerAdapter and adds only constructors.
#Region "Imports statements"

Option Strict On
Option Explicit On


Imports BaseClasses.Data.SqlProvider

Imports ZenvoVo.Business

#End Region


#Region "Base SqlTable Class"

Namespace Data


Public Class BaseRecruitingJobSqlTable
        Inherits DynamicSQLServerAdapter


#Region "Constructors"

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Forwards the connection name to the base adapter, which the parameterless constructor
        ''' does not do.
        ''' </summary>
        Public Sub New(ByVal connectionName As String)

            MyBase.New(connectionName)

        End Sub


#End Region ' End of Constructors


#Region "Methods"

#End Region

End Class


End Namespace


#End Region
