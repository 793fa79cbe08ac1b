' Declares a subclass of DynamicSQLServerAdapter that adds no members of its own and passes both
' of its constructors straight to the base.
Imports BaseClasses.Data.SqlProvider

Namespace Data
  
  Public Class BaseRevisionSqlTable
    Inherits BaseClasses.Data.SqlProvider.DynamicSQLServerAdapter
    
#Region "Constructors"

    Public Sub New()
      MyBase.New()
    End Sub

    Public Sub New(ByVal connectionName As String)
      MyBase.New(connectionName)
    End Sub

#End Region


  End Class

End Namespace
