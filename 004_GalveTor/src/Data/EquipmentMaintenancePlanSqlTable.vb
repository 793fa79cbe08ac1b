' Declares a SQL Server adapter pair: the base class forwards both constructors to
' DynamicSQLServerAdapter, while the derived class exposes only the parameterless one.
Imports System
Imports BaseClasses
Imports BaseClasses.Data


Namespace Data


Public Class BaseEquipmentMaintenancePlanSqlTable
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

Public Class EquipmentMaintenancePlanSqlTable
    Inherits BaseEquipmentMaintenancePlanSqlTable
    
  Public Sub New()
    MyBase.New()
  End Sub
  
End Class

End Namespace
