Option Strict On
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports System.Web

Namespace Business

#Region "InventoryOnhandRecord class"

''' <summary>
''' The InventoryOnhandRecord class.
''' </summary>
<Serializable()> _
Public Class InventoryOnhandRecord
    Inherits BaseInventoryOnhandRecord

End Class

#End Region

#Region "DistributionRecord class"

''' <summary>
''' The DistributionRecord class.
''' </summary>
<Serializable()> _
Public Class DistributionRecord
    Inherits BaseDistributionRecord

End Class

#End Region

End Namespace
