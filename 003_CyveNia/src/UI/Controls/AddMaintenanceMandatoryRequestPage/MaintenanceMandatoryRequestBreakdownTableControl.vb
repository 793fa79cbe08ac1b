' Wraps the breakdown table on the add maintenance request page. Its properties fetch the header,
' paging and button controls by ID with FindControlRecursively on every read. The selection
' helpers go from the base class's selected record component to the typed row control, and from
' there to its MaintenanceMandatoryRequestBreakdownRecord. GetRecordControls returns all the row
' controls as a typed array. The control IDs in the markup must match the strings used here.
Imports CyveNia.Business.Shared
Imports CyveNia.Business

Namespace UI.Controls.AddMaintenanceMandatoryRequestPage

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestBreakdownTableControl
    Inherits BaseApplicationTableControl

    Public Sub New()
        ' AddSpecialEventHookUps has an empty body, so construction attaches no handlers.
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the lookup yields Nothing, CType passes Nothing through. A found control of
            ' another type throws InvalidCastException; every other getter behaves the same way.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownAddButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownAddButton"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownDeleteButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownDeleteButton"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property BreakdownCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' ExplanationLabel is a FieldSortControl rather than a Literal like
            ' BreakdownCodeLabel1, and the cast must match that type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord
        ' Returns Nothing when there is no selected row control. Otherwise readWrite is passed on
        ' to that row's GetRecord.
        Dim recCtl As MaintenanceMandatoryRequestBreakdownTableControlRecordControl = GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        End If
        Return recCtl.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As MaintenanceMandatoryRequestBreakdownTableControlRecordControl
        Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If recComponent Is Nothing Then
            Return Nothing
        End If
        ' Casts the base selection to this table's row type, and throws if the selected component
        ' is a different record control.
        Return CType(recComponent, MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As MaintenanceMandatoryRequestBreakdownTableControlRecordControl()
        Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' When there are no child components, Length - 1 is -1 and recList is declared as an empty
        ' array, so the result has zero length rather than being Nothing.
        Dim recList(recComponents.Length - 1) As MaintenanceMandatoryRequestBreakdownTableControlRecordControl
        For i As Integer = 0 To recComponents.Length - 1
            ' Keeps the order returned by GetChildRecordComponents. Any child of another record
            ' type makes this cast throw.
            recList(i) = CType(recComponents(i), MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
        Next
        Return recList
    End Function

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows the base Page with the BasePage type. The cast throws if the hosting page is
            ' not a BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
