' Record type for issues; all of its behaviour comes from BaseIssuesRecord.
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

  <Serializable()> _
  Public Class IssuesRecord
  Inherits BaseIssuesRecord

    Public Sub New()
      MyBase.New()
    End Sub

  End Class

End Namespace
