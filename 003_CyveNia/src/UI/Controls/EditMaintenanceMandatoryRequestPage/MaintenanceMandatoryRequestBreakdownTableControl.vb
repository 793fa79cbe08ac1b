' Wraps the breakdown table on the edit page for maintenance mandatory requests and gives typed
' access to its header controls and its row controls. Each property searches the children again by
' ID on every read, with no caching. Selection runs from GetSelectedRecordComponent in the base
' class through GetSelectedRecordControl to the row's GetRecord. When no row is selected, each
' step passes Nothing on instead of throwing.
Option Strict On
Option Explicit On


Namespace UI.Controls.EditMaintenanceMandatoryRequestPage

<System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True)> _
Public Class MaintenanceMandatoryRequestBreakdownTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' The hook-up method is empty, so building the control adds no handlers beyond those of the
    ''' base class.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' CType throws InvalidCastException if the control found under this ID is not an
            ' Image. The same holds for each typed lookup below.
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
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' readWrite goes unchanged to the row's GetRecord, so the caller decides whether the record
    ''' comes back for reading only or for editing.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord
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
        ' The cast assumes that any selected record component inside this table is a row control
        ' of this type. A component of another type throws here.
        Return CType(recComponent, MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As MaintenanceMandatoryRequestBreakdownTableControlRecordControl()
        Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' recComponents.Length - 1 is the upper bound, so three rows give recList(2) with slots 0
        ' to 2. With no rows this is recList(-1), an empty array, not Nothing.
        Dim recList(recComponents.Length - 1) As MaintenanceMandatoryRequestBreakdownTableControlRecordControl
        For i As Integer = 0 To recComponents.Length - 1
            ' Each child is cast separately, so a record component of another type anywhere in the
            ' table makes the whole call throw, not just skip that child.
            recList(i) = CType(recComponents(i), MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
        Next
        Return recList
    End Function

    ''' <summary>
    ''' Shadows hides the base Page only when the control is used through this type. There it saves
    ''' callers a cast, and it throws if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class
End Namespace
