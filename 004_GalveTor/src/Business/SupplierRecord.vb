' Declares a serializable supplier record that adds no members, so all its behavior comes from
' BaseSupplierRecord.
Imports System
Imports GalveTor.Business

Namespace Business

#Region "SupplierRecord"

<Serializable()> _
Public Class SupplierRecord
    Inherits BaseSupplierRecord
    
#Region "Custom Methods"

#End Region


#Region "Event Handlers"

#End Region

End Class

#End Region

End Namespace
