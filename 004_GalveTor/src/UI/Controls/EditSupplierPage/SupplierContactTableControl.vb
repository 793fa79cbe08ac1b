Option Strict On
Option Explicit On

Namespace UI.Controls.EditSupplierPage

''' <summary>
''' Table control for a supplier's contacts. The row type is
''' SupplierContactTableControlRecordControl, and every typed accessor here casts to it, so rows of
''' any other type make those accessors throw.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:SupplierContactTableControl runat=server></{0}:SupplierContactTableControl>")> _
Public Class SupplierContactTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' The constructor runs the hook-up routine, so anything added to AddSpecialEventHookUps runs
    ''' once for each instance, before the control enters the page tree.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so construction attaches no handlers. Handlers added here cannot yet
    ''' reach child controls, because the control has no children while the constructor is running.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SupplierContactTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Each child-control property repeats this pattern. It searches the subtree by ID on
            ' every read, with no caching. If the search yields Nothing, CType passes Nothing
            ' through. A control with that ID but of another type raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property SupplierContactTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupplierContactTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property SupplierContactAddButton() As IThemeButton
        Get
            ' The add and delete buttons are cast to the IThemeButton interface rather than to a
            ' concrete type, so any control implementing it can fill this slot.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactAddButton"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property SupplierContactDeleteButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactDeleteButton"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' The column headers are FieldSortControl instances, apart from NotesLabel, which is a plain
    ''' Literal.
    ''' </summary>
    Public ReadOnly Property ContactNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property PositionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property FaxLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property EmailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Combines the two lookups below: the selected component, cast to the row type, then that
    ''' row's GetRecord with the readWrite flag passed through.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierContactRecord
        Dim recordControl As SupplierContactTableControlRecordControl = Me.GetSelectedRecordControl()
        ' When no row is selected, Nothing is returned instead of calling GetRecord, so callers
        ' must test for Nothing.
        If recordControl Is Nothing Then
            Return Nothing
        End If
        Return recordControl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Wraps the inherited GetSelectedRecordComponent with a typed result.
    ''' </summary>
    Public Function GetSelectedRecordControl() As SupplierContactTableControlRecordControl
        Dim recordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recordComponent Is Nothing Then
            Return Nothing
        End If
        ' CType raises InvalidCastException if the selected component is not a
        ' SupplierContactTableControlRecordControl.
        Return CType(recordComponent, SupplierContactTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Returns the child row controls as a typed array with the same length and order as
    ''' GetChildRecordComponents.
    ''' </summary>
    Public Function GetRecordControls() As SupplierContactTableControlRecordControl()
        Dim recordComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1. With zero components that bound is -1, which in Visual
        ' Basic makes an empty array, so the loop is skipped and an empty array is returned
        ' instead of Nothing.
        Dim recordControls(recordComponents.Length - 1) As SupplierContactTableControlRecordControl
        For index As Integer = 0 To recordComponents.Length - 1
            recordControls(index) = CType(recordComponents(index), SupplierContactTableControlRecordControl)
        Next
        Return recordControls
    End Function

    ''' <summary>
    ''' Shadows the base Page with a BasePage-typed view. Hosting this control on a page that does
    ''' not derive from BasePage makes every read throw InvalidCastException.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
