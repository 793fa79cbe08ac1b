' Header user control that exposes its logo image through IHeader, so callers reach the image
' without depending on this class.
Imports SeldeTia.Business
Imports SeldeTia.Data
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Namespace UI

Public Class Header
	Inherits BaseApplicationUserControl
	Implements IHeader

	''' <summary>
	''' Filled from the markup control with the matching ID; Logo returns it unchanged.
	''' </summary>
	Protected _Logo As BaseClasses.Web.UI.WebControls.Image

	#Region "Applies To Interface"

	#End Region

	#Region "Data Properties"

	''' <summary>
	''' Read-only: callers can change the image's settings but not which image the header holds.
	''' </summary>
	<System.ComponentModel.Category("Behavior"), _
	 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
	 System.ComponentModel.Bindable(True), _
	 System.ComponentModel.DefaultValue(""), _
	 System.ComponentModel.NotifyParentProperty(True)> _
	Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
		Get
			Return _Logo
		End Get
	End Property

	#End Region

End Class

End Namespace 'SeldeTia.UI
