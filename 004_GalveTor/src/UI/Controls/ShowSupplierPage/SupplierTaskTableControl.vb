' Gives the supplier task grid typed access to its title, its total-items pager, its pagination
' control and its column headers. It also turns the base table's record components into
' SupplierTaskTableControlRecordControl rows and SupplierTaskRecord values. All child controls are
' found by ID on each property read. Selection flows from the inherited GetSelectedRecordComponent
' through GetSelectedRecordControl to GetSelectedRecord, and Nothing is returned at any step where
' nothing is selected.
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
    ''' PersistChildren(True) keeps nested markup, including the pager and headers, as child
    ''' controls, and the lookups below search those children.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControl runat=server></{0}:SupplierTaskTableControl>")> _
    Public Class SupplierTaskTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction attaches no handlers.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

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

        ''' <summary>
        ''' The pagination control is cast to the IPagination interface rather than a concrete
        ''' class. Whatever control carries this ID must implement IPagination, or CType throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property SupplierTaskPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' Each header lookup runs on every read with its ID string fixed here. The string has to
        ''' follow any ID change in the markup.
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

        ''' <summary>
        ''' Explanations is cast to Literal, not FieldSortControl, unlike its neighbouring headers,
        ''' so the markup must hold a Literal with this ID.
        ''' </summary>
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

#Region "Utility Methods"

        ''' <summary>
        ''' Returns Nothing with no selection. Otherwise it returns the selected row's
        ''' SupplierTaskRecord, with readWrite forwarded unchanged.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord
            Dim rc As SupplierTaskTableControlRecordControl = Me.GetSelectedRecordControl()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return rc.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' Nothing passes through CType, and a selected component that is not a
        ''' SupplierTaskTableControlRecordControl throws.
        ''' </summary>
        Public Function GetSelectedRecordControl() As SupplierTaskTableControlRecordControl
            Dim rc As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If rc Is Nothing Then
                Return Nothing
            End If
            Return CType(rc, SupplierTaskTableControlRecordControl)
        End Function

        Public Function GetRecordControls() As SupplierTaskTableControlRecordControl()
            Dim recCtls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(CType(Me, System.Web.UI.Control))
            ' With Length - 1 as the upper bound, an empty child list gives an empty array. Two
            ' components give indices 0 and 1 in the helper's order, and each must cast to the
            ' task row type.
            Dim recordControlArray As SupplierTaskTableControlRecordControl() = New SupplierTaskTableControlRecordControl(recCtls.Length - 1) {}
            Dim i As Integer
            For i = 0 To recCtls.Length - 1
                recordControlArray(i) = CType(recCtls(i), SupplierTaskTableControlRecordControl)
            Next i
            Return recordControlArray
        End Function

        ''' <summary>
        ''' Shadows the base Page, so the BasePage cast applies only through references typed as
        ''' this class, and it throws for any other page type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
