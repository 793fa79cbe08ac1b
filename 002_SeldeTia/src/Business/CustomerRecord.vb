Imports Microsoft.VisualBasic
Imports BaseClasses
Imports System
Imports BaseClasses.Data

Namespace Business

#Region "CustomerRecord Class"

  ' The CustomerRecord class represents a single row of the Customer table.       
  <Serializable()> Public Class CustomerRecord
    Inherits BaseCustomerRecord

    ' To extend the CustomerRecord class, add new code in the space below.

  End Class

#End Region

End Namespace
