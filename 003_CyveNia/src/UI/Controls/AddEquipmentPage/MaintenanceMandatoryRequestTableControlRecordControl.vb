' Defines a record control, marked for designer and toolbox use, that inherits
' BaseApplicationRecordControl and calls AddSpecialEventHookUps as each instance is built; Option
' Strict Off permits late binding.
Option Strict Off
Imports BaseClasses.Web.UI.WebControls

Namespace UI.Controls.AddEquipmentPage

<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestTableControlRecordControl>")>  _
Partial Public Class MaintenanceMandatoryRequestTableControlRecordControl	
	Inherits BaseApplicationRecordControl		

	Public Sub New()
		' Called from the constructor, so it runs once for every new instance of this control.
		AddSpecialEventHookUps()
	End Sub

End Class

End Namespace
