Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls

Namespace UI

''' <summary>
'''  Common base class for all table-level controls of the application.
''' </summary>
Public Class BaseApplicationTableControl
	Inherits BaseClasses.Web.UI.WebControls.TableControl

	''' <summary>
	''' Adds nothing beyond TableControl's own construction.
	''' </summary>
	Public Sub New()
	End Sub

End Class

End Namespace
