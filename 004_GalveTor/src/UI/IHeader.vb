' Defines a read-only contract that exposes a header's logo image, so callers can reach it without
' a concrete header class.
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


#Region "Interface for 'Header'"


Public Interface IHeader

	ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image
End Interface

#End Region

End Namespace
