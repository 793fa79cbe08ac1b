Imports GalveTor.UI.Controls.UserControls

Namespace UI
''' <summary>
''' User control that wraps a single LinkButton. AddProductPage holds it as SaveButton and
''' CancelButton, ShowProductPage as OKButton, and each reaches the link through Button.
''' </summary>
Public Class ThemeButton
    Inherits BaseApplicationUserControl
    Implements IThemeButton
    
#Region " Html Controls "

    ''' <summary>
    ''' Filled by ASP.NET from the child LinkButton with ID _Button; it stays Nothing if there is no
    ''' such control.
    ''' </summary>
    Protected _Button As BaseClasses.Web.UI.WebControls.LinkButton
    <System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Button() As BaseClasses.Web.UI.WebControls.LinkButton Implements IThemeButton.Button
        Get
            ' Returns the same LinkButton instance, so handlers and text set through it act on the
            ' rendered link.
            Return Me._Button
        End Get
    End Property

#End Region

#Region " Event Handlers "


#End Region

#Region "UI Actions"


#End Region

#Region " Methods to help populate Single Record Controls "


#End Region

#Region " Methods to help populate Repeated Sets of Controls "

#End Region

#Region "Shortcut Properties"

    ''' <summary>
    ''' DefaultProfile cast; throws InvalidCastException on any other profile type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    ''' <summary>
    ''' Global.asax application object, typed to avoid casts at each call.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
#End Region


End Class

End Namespace
