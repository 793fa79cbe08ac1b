Imports System

Imports BaseClasses.Data

Namespace Business

''' <summary>
''' Marked Serializable, so any fields added here must be serializable too.
''' </summary>
<Serializable()> Public Class EmployeePositionTreeRecord
  Inherits BaseEmployeePositionTreeRecord

  'This class is empty and is provided as a placeholder.

End Class
End Namespace
