''' <summary>
''' The application class of the web site.
''' </summary>
Public Class [Global]
    Inherits BaseClasses.[Global]

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Calls the base application constructor before the component container is created.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

End Class
