' Record type for quality inspections that adds nothing to BaseQualityInspectionsRecord.
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

  <Serializable()> _
  Public Class QualityInspectionsRecord
  Inherits BaseQualityInspectionsRecord

    Public Sub New()
      MyBase.New()
    End Sub

  End Class

End Namespace
