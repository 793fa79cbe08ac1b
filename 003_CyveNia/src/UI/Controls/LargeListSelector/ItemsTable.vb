' Table control for the large list selector that exposes its search button and pagination control
' by ID; the constructor calls AddSpecialEventHookUps, whose empty body attaches nothing. Both
' getters cast to interfaces, so any control with the matching ID that implements IThemeButton or
' IPagination can fill these slots.
Imports CyveNia.Business

Namespace UI.Controls.LargeListSelector

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ItemsTable runat=server></{0}:ItemsTable>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ItemsTable
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SearchButtonCtl() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SearchButtonCtl"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property Pagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
        End Get
    End Property

End Class

End Namespace
