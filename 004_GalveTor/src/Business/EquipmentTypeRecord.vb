' Concrete, serializable equipment type record whose public constructor calls the protected base
' constructor bound to the shared table.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports GalveTor.Business

Namespace Business
<Serializable()> _
Public Class EquipmentTypeRecord
    Inherits BaseEquipmentTypeRecord

    Public Sub New()
        MyBase.New()
    End Sub

End Class
End Namespace
