Imports BaseClasses.Web.UI.WebControls

Namespace UI

    Public Class Footer
        Inherits BaseApplicationUserControl
        Implements IFooter

        ''' <summary>
        ''' Assigned by ASP.NET from the markup control with this ID. Renaming either side leaves it
        ''' Nothing.
        ''' </summary>
        Protected _Copyright As BaseClasses.Web.UI.WebControls.Literal

        <System.ComponentModel.NotifyParentProperty(True), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
         System.ComponentModel.Bindable(True), _
         System.ComponentModel.DefaultValue(""), _
         System.ComponentModel.Category("Behavior")> _
        Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
            Get
                ' Returns the Literal itself, so callers can set its text or hide it.
                Return Me._Copyright
            End Get
        End Property

    End Class
End Namespace
