' Declares a record control type that adds nothing to RecordControl, inheriting all its behavior.
Option Strict Off
Option Explicit On

Imports ZenvoVo.Business
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Namespace UI
	
	Public Class BaseApplicationRecordControl
		Inherits RecordControl
		
	End Class
	
End Namespace
