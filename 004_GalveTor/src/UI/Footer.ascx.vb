Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI
Imports GalveTor.BusinessLogicLayer

Namespace UI

Public Class Footer
	Inherits BaseApplicationUserControl
	Implements IFooter

    Protected _Copyright As BaseClasses.Web.UI.WebControls.Literal

    <System.ComponentModel.NotifyParentProperty(True), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.DefaultValue(""), _
     System.ComponentModel.Category("Behavior")> _
    Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
        Get
            ' Returns Nothing if no control with ID _Copyright exists; callers can change the
            ' Literal but cannot replace it.
            Return _Copyright
        End Get
    End Property

#Region "Event Handlers"

#End Region

End Class

End Namespace
