Namespace Business

  ''' <summary>
  ''' Marked Serializable, so any field added below must also be serializable or serialization of
  ''' the record fails.
  ''' </summary>
  <Serializable()> _
  Public Class EmployeeListRecord

    Inherits GalveTor.Business.BaseEmployeeListRecord

    
    ' Developers should add their code modifications below this line.

    
  End Class

End Namespace
