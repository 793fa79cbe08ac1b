Namespace UI

    ''' <summary>
    ''' The base class of the application's record controls.
    ''' </summary>
    Public Class BaseApplicationRecordControl
        Inherits BaseClasses.Web.UI.WebControls.RecordControl

        ''' <summary>
        ''' Derived constructors call this implicitly; it adds no setup of its own.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

End Namespace
