' Exposes the customer-task grid of the show-customer page as typed handles: a title literal, a
' paging control and a header control per task column, each found by ID in this control's subtree.
' Rows are CustomerTaskTableControlRecordControl children. The selection and enumeration methods
' cast the base class's record components to that type, and GetSelectedRecord reaches a
' CustomerTaskRecord through the selected row. Nothing is stored; every member reads the live
' control tree.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Imports System
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI

#End Region

Namespace UI.Controls.ShowCustomerPage

#Region "Application Table Control Class"

    ''' <summary>
    ''' ToolboxData's {0} is replaced by the tag prefix. PersistChildren(True) keeps nested header
    ''' and row markup as child controls for the searches below.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:CustomerTaskTableControl runat=server></{0}:CustomerTaskTableControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerTaskTableControl
        Inherits BaseApplicationTableControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Implicit base constructor, then AddSpecialEventHookUps, which is empty.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ' This procedure adds handlers for events that may be dynamically added.
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 2: You may modify the code in the following procedures."

#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Each accessor searches again on every call. A found control of another type raises
        ''' InvalidCastException, while Nothing passes through.
        ''' </summary>
        Public ReadOnly Property CustomerTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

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

        ''' <summary>
        ''' Unlike the other column headers here, this one is typed as a plain Literal rather than a
        ''' FieldSortControl, so code that treats every header as sortable must handle this column
        ''' separately.
        ''' </summary>
        Public ReadOnly Property ExplanationsLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        ''' <summary>
        ''' Returns Nothing when no row is selected; otherwise passes readWrite to the selected
        ''' row's GetRecord.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerTaskRecord
            Dim recCont As CustomerTaskTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCont Is Nothing Then
                Return Nothing
            End If
            Return recCont.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' The cast fails with InvalidCastException if the selected component is not a task row.
        ''' </summary>
        Public Function GetSelectedRecordControl() As CustomerTaskTableControlRecordControl
            Return CType(MyBase.GetSelectedRecordComponent(), CustomerTaskTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Converts the base helper's list into a typed array of the same length and order.
        ''' </summary>
        Public Function GetRecordControls() As CustomerTaskTableControlRecordControl()
            Dim recControls() As CustomerTaskTableControlRecordControl
            Dim list() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' ReDim(Length - 1) gives Length slots: two rows give ReDim(1), indices 0 and 1. An
            ' empty list gives ReDim(-1), an empty array, and the loop is skipped.
            ReDim recControls(list.Length - 1)
            Dim i As Integer
            For i = 0 To list.Length - 1
                ' A single child of another record type fails the whole call here.
                recControls(i) = CType(list(i), CustomerTaskTableControlRecordControl)
            Next i
            Return recControls
        End Function

        ''' <summary>
        ''' Typed Page view that hides the base property; the cast throws if the host page is not a
        ''' BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Section 4: You may modify the following code."


#End Region


    End Class

#End Region

End Namespace
