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
''' Exposes only the header's logo image, read-only, so callers can change its picture without
''' depending on the header class.
''' </summary>
Public Interface IHeader
	ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image

End Interface

End Namespace
#End If
