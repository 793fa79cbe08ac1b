Imports System
Imports GalveTor.Business

Namespace Data

''' <summary>
''' Has no members of its own. All behavior comes from BaseProductionOrdersSqlView.
''' </summary>
Public Class ProductionOrdersSqlView
	Inherits BaseProductionOrdersSqlView

#Region "Custom Methods"

#End Region

End Class

End Namespace
