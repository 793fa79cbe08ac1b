Imports Microsoft.VisualBasic
Imports BaseClasses
Imports System
Imports BaseClasses.Data

Namespace Business

#Region "ProductRecord Class"

  ' The ProductRecord class represents a single row of the Product table.
  <Serializable()> Public Class ProductRecord
    Inherits BaseProductRecord

  End Class

#End Region

End Namespace
