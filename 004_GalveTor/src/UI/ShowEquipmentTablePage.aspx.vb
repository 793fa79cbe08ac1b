Option Strict On
Option Explicit On

Namespace UI
Partial Class ShowEquipmentTablePage
	Inherits BaseApplicationPage

End Class
End Namespace
