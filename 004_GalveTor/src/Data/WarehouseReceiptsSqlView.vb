Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseWarehouseReceiptsSqlView.
''' </summary>
Public Class WarehouseReceiptsSqlView
	Inherits BaseWarehouseReceiptsSqlView

#Region "Custom Methods"

#End Region

End Class

End Namespace
