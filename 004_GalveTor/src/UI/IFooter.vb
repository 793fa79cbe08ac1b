#Region "Imports statements"

Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI

Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage

#End Region

  
Namespace UI


#Region "Interface for 'Footer'"


Public Interface IFooter

	''' <summary>
	''' Read-only, so callers can reach the implementer's Literal but cannot replace it.
	''' </summary>
	ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal
End Interface

#End Region

End Namespace
