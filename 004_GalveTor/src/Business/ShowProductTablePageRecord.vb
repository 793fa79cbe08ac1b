' Record class that only forwards construction to BaseShowProductTablePageRecord and adds no
' members.
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

  <Serializable()> _
  Public Class ShowProductTablePageRecord
  Inherits BaseShowProductTablePageRecord

    Public Sub New()
      MyBase.New()
    End Sub

  End Class

End Namespace
