Imports System.ComponentModel

Public Class [Global]
	Inherits BaseClasses.[Global]

	''' <summary>
	''' InitializeComponent only creates the designer's components container, and nothing else is
	''' set up here.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	'Required by the Component Designer
	Private components As IContainer

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.  Do not modify it
	'using the code editor.
	Private Sub InitializeComponent()
		components = New System.ComponentModel.Container
	End Sub

End Class
