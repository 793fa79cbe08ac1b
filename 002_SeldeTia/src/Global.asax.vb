' Application class inheriting the library's global class; construction only creates an empty
' component container.
Imports System
Imports System.ComponentModel
Imports System.Web
Imports BaseClasses.Data
Imports System.Data.OleDb

Public Class [Global]
	Inherits BaseClasses.[Global]

	Private components As System.ComponentModel.IContainer
    
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
    
	Private Sub InitializeComponent()
		components = new System.ComponentModel.Container()
	End Sub
	
End Class
