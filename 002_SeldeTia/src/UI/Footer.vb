Imports SeldeTia.Business
Imports SeldeTia.Data
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Namespace UI

Public Class Footer
	Inherits BaseApplicationUserControl
	Implements IFooter

	Protected _Copyright As BaseClasses.Web.UI.WebControls.Literal

	#Region "Applies To Interface"

	#End Region

	#Region "Data Properties"

	''' <summary>
	''' Read-only: callers can change the literal's content but not which literal the footer holds.
	''' </summary>
	<System.ComponentModel.NotifyParentProperty(True), _
	 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
	 System.ComponentModel.Bindable(True), _
	 System.ComponentModel.DefaultValue(""), _
	 System.ComponentModel.Category("Behavior")> _
	Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
		Get
			Return _Copyright
		End Get
	End Property

	#End Region


End Class

End Namespace 'SeldeTia.UI
