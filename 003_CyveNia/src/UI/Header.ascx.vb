' User control that gives other code typed, read-only access to its logo Image through the IHeader
' interface.
Imports BaseClasses.Web.UI.WebControls

Namespace UI

    Public Class Header
        Inherits BaseApplicationUserControl
        Implements IHeader

        ''' <summary>
        ''' Not assigned in this class; Logo returns this field's current value, Nothing until it is
        ''' set from outside.
        ''' </summary>
        Protected _Logo As BaseClasses.Web.UI.WebControls.Image

        <System.ComponentModel.Category("Behavior"), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
         System.ComponentModel.Bindable(True), _
         System.ComponentModel.DefaultValue(""), _
         System.ComponentModel.NotifyParentProperty(True)> _
        Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
            Get
                Return Me._Logo
            End Get
        End Property

    End Class

End Namespace
