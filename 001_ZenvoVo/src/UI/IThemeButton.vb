#If Not DESIGN Then
Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

''' <summary>
''' Exposes just the underlying link button, so callers handle clicks and text without depending on
''' the themed wrapper control.
''' </summary>
Public Interface IThemeButton
	ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton

End Interface

End Namespace
#End If
