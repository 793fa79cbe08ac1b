' Gives the supplier contact grid typed access to its title, its total-items pager and its column
' headers, and maps the base table's generic record components to
' SupplierContactTableControlRecordControl rows and SupplierContactRecord values. Header controls
' are found by ID each time they are read. GetSelectedRecord calls GetSelectedRecordControl, which
' calls the inherited GetSelectedRecordComponent. An empty selection yields Nothing at every step.
#region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports GalveTor.UI
Imports GalveTor.Business

#End Region

Namespace UI.Controls.ShowSupplierPage

    ''' <summary>
    ''' The Designer attribute names the design-time designer for this control, and
    ''' PersistChildren(True) keeps nested markup as child controls so the ID lookups can find them.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:SupplierContactTableControl runat=server></{0}:SupplierContactTableControl>")> _
    Public Class SupplierContactTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction wires no events.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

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

        ''' <summary>
        ''' Looked up by fixed ID on each read and cast to FieldSortControl. A mismatched ID or
        ''' control type in the markup surfaces here.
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

        ''' <summary>
        ''' Unlike the other column headers, Notes is cast to a plain Literal, not a
        ''' FieldSortControl, so the markup must hold a Literal under this ID.
        ''' </summary>
        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#Region "Utility Methods"

        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it returns the selected row's record,
        ''' with readWrite handed to the row unchanged.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierContactRecord
            Dim rc As SupplierContactTableControlRecordControl = Me.GetSelectedRecordControl()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return rc.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' CType passes Nothing through, but a selected component of any type other than
        ''' SupplierContactTableControlRecordControl throws.
        ''' </summary>
        Public Function GetSelectedRecordControl() As SupplierContactTableControlRecordControl
            Dim rc As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return CType(rc, SupplierContactTableControlRecordControl)
        End Function

        Public Function GetRecordControls() As SupplierContactTableControlRecordControl()
            Dim recCtls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(CType(Me, System.Web.UI.Control))
            ' The upper bound is Length - 1, so zero child components produce an empty array. Five
            ' components produce slots 0 to 4, filled in the order the helper returned them.
            Dim recordControlArray As SupplierContactTableControlRecordControl() = New SupplierContactTableControlRecordControl(recCtls.Length - 1) {}
            Dim i As Integer
            For i = 0 To recCtls.Length - 1
                recordControlArray(i) = CType(recCtls(i), SupplierContactTableControlRecordControl)
            Next i
            Return recordControlArray
        End Function

        ''' <summary>
        ''' A shadowing member, so only callers holding this class's type get the BasePage cast. It
        ''' throws if the hosting page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
