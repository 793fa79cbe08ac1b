' User control that exposes its logo Image through IHeader as a read-only property over a
' Protected field, which ASP.NET fills from the control with the matching ID.
Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI
Imports GalveTor.BusinessLogicLayer

Namespace UI

Public Class Header
    Inherits BaseApplicationUserControl
	Implements IHeader

    Protected _Logo As BaseClasses.Web.UI.WebControls.Image

    <System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.NotifyParentProperty(True)> _
    Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
        Get
            ' Returns Nothing if no control with ID _Logo exists; callers can alter the Image but
            ' not swap it.
            Return _Logo
        End Get
    End Property

#Region "Event Handlers"

#End Region

End Class

End Namespace
