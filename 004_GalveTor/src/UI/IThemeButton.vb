' Defines a read-only contract that gives callers the LinkButton behind a themed button, whatever
' the button's concrete class is.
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


#Region "Interface for 'ThemeButton'"


Public Interface IThemeButton

	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton
End Interface

#End Region

End Namespace
