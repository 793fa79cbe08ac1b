' Row control for the large list selector that gives access to the row's select link button and
' item text label by ID; the constructor calls AddSpecialEventHookUps, whose empty body attaches
' no handlers. The lookups run on every property read, so a missing or wrongly typed control only
' shows up when the property is used.
Imports CyveNia.Business

Namespace UI.Controls.LargeListSelector

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ItemsTableRecordControl runat=server></{0}:ItemsTableRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ItemsTableRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SelectButtonCtl() As BaseClasses.Web.UI.WebControls.LinkButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SelectButtonCtl"), BaseClasses.Web.UI.WebControls.LinkButton)
        End Get
    End Property

    Public ReadOnly Property ItemTextCtl() As BaseClasses.Web.UI.WebControls.FieldValueLabel
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ItemTextCtl"), BaseClasses.Web.UI.WebControls.FieldValueLabel)
        End Get
    End Property

End Class

End Namespace
