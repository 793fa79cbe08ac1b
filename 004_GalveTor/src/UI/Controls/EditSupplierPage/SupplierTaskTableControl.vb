Option Strict On
Option Explicit On

Namespace UI.Controls.EditSupplierPage

''' <summary>
''' Table control for a supplier's tasks. It follows the same lookup-and-cast pattern as the contact
''' table, but its rows are SupplierTaskTableControlRecordControl and its records
''' SupplierTaskRecord.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControl runat=server></{0}:SupplierTaskTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class SupplierTaskTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' The constructor calls the hook-up routine, so code placed there runs once for each instance,
    ''' before child controls exist.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so this class attaches no handlers during construction.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SupplierTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Each property searches the subtree by ID on every read, with no caching. Nothing
            ' passes through the cast unchanged, while a control of the wrong type with that ID
            ' raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property SupplierTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupplierTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property SupplierTaskAddButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskAddButton"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property SupplierTaskDeleteButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskDeleteButton"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' Pagination is unique to this table. It is found by the ID "Pagination" and cast to the
    ''' IPagination interface, so any control that implements it and carries that ID will do.
    ''' </summary>
    Public ReadOnly Property Pagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
        End Get
    End Property

    ''' <summary>
    ''' Sortable column headers are FieldSortControl, while ExplanationsLabel1 is a plain Literal.
    ''' </summary>
    Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TaskDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ExplanationsLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupplierContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property PurchasingRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Gets the selected row through GetSelectedRecordControl and asks it for its
    ''' SupplierTaskRecord, passing readWrite straight through.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord
        Dim recordControl As SupplierTaskTableControlRecordControl = Me.GetSelectedRecordControl()
        ' With no selection this returns Nothing and skips GetRecord, so callers must handle
        ' Nothing.
        If recordControl Is Nothing Then
            Return Nothing
        End If
        Return recordControl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Typed wrapper over the inherited GetSelectedRecordComponent.
    ''' </summary>
    Public Function GetSelectedRecordControl() As SupplierTaskTableControlRecordControl
        Dim recordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recordComponent Is Nothing Then
            Return Nothing
        End If
        ' Raises InvalidCastException if the selected component belongs to a different row class.
        Return CType(recordComponent, SupplierTaskTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Builds an array of row controls, index for index, from GetChildRecordComponents.
    ''' </summary>
    Public Function GetRecordControls() As SupplierTaskTableControlRecordControl()
        Dim recordComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' With zero components the bound is -1. Visual Basic then creates an empty array, so
        ' callers get a zero-length result.
        Dim recordControls(recordComponents.Length - 1) As SupplierTaskTableControlRecordControl
        For index As Integer = 0 To recordComponents.Length - 1
            ' Each element is cast on its own. A single child of another component type stops the
            ' whole call with InvalidCastException.
            recordControls(index) = CType(recordComponents(index), SupplierTaskTableControlRecordControl)
        Next
        Return recordControls
    End Function

    ''' <summary>
    ''' Gives a BasePage-typed Page. It throws if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
