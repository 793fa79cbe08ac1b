' An empty base record control that inherits all of its behavior from RecordControl.
Imports BaseClasses.Web.UI.WebControls

Namespace UI

Public Class BaseApplicationRecordControl
    Inherits RecordControl


End Class

End Namespace
