Imports Microsoft.VisualBasic
Imports BaseClasses
Imports System
Imports BaseClasses.Data

Namespace Business

#Region "IssueRecord Class"

  ' The IssueRecord class represents a single row of the Issue table.       
  <Serializable()> Public Class IssueRecord
    Inherits BaseIssueRecord

    ' To extend the IssueRecord class, add new code in the space below.

  End Class

#End Region

End Namespace
