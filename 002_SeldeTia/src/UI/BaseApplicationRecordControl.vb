Namespace UI

''' <summary>
''' The base class for the application's record controls.
''' </summary>
Public Class BaseApplicationRecordControl
	Inherits BaseClasses.Web.UI.WebControls.RecordControl

	''' <summary>
	''' With no MyBase.New call, VB implicitly runs RecordControl's parameterless constructor.
	''' </summary>
	Public Sub New()
	End Sub

End Class

End Namespace
