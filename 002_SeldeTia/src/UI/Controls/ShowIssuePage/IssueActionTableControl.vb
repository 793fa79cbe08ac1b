' Exposes the parts of an issue-action table on the show-issue page. Each property finds a child
' control by its ID, using a recursive search of this control's subtree. The selection helpers go
' from the base class's selected record component down to an IssueActionTableControlRecordControl,
' and from that row control to its IssueActionRecord. The class declares no fields, so every
' answer comes from the current control tree.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI

Imports SeldeTia.Business
Imports SeldeTia.Data
Imports BaseClasses
Imports BaseClasses.Utils

Namespace UI.Controls.ShowIssuePage

    <System.Web.UI.ToolboxData("<{0}:IssueActionTableControl runat=server></{0}:IssueActionTableControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class IssueActionTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The constructor calls AddSpecialEventHookUps, whose body has no statements, so
        ''' construction adds no handlers.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Every access repeats the recursive search. CType throws InvalidCastException if a
        ''' control with this ID exists but has a different type.
        ''' </summary>
        Public ReadOnly Property IssueActionTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property


        Public ReadOnly Property IssueActionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        Public ReadOnly Property IssueActionTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property


        Public ReadOnly Property IssueActionNewButton() As SeldeTia.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IssueActionNewButton"), SeldeTia.UI.IThemeButton)
            End Get
        End Property


        Public ReadOnly Property ActionDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise the selected row control loads its
        ''' record, with the readWrite flag passed through unchanged.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As SeldeTia.Business.IssueActionRecord
            Dim recCntrl As IssueActionTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCntrl Is Nothing Then
                Return Nothing
            End If
            Return recCntrl.GetRecord(readWrite)
        End Function

        ''' <summary>
        ''' The cast assumes the selected component is a row control of this page's type; a
        ''' component of any other type throws InvalidCastException.
        ''' </summary>
        Public Function GetSelectedRecordControl() As SeldeTia.UI.Controls.ShowIssuePage.IssueActionTableControlRecordControl
            Dim recCntrl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recCntrl Is Nothing Then
                Return Nothing
            End If
            Return CType(recCntrl, SeldeTia.UI.Controls.ShowIssuePage.IssueActionTableControlRecordControl)
        End Function

        ''' <summary>
        ''' The array is sized from the component count, so with no rows New ...(-1) {} yields an
        ''' empty array instead of failing. Every child record component must be an
        ''' IssueActionTableControlRecordControl, or the loop throws InvalidCastException.
        ''' </summary>
        Public Function GetRecordControls() As SeldeTia.UI.Controls.ShowIssuePage.IssueActionTableControlRecordControl()
            Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCntrlList As IssueActionTableControlRecordControl() = New IssueActionTableControlRecordControl(recList.Length - 1) {}
            Dim i As Integer
            For i = 0 To recList.Length - 1
                recCntrlList(i) = CType(recList(i), SeldeTia.UI.Controls.ShowIssuePage.IssueActionTableControlRecordControl)
            Next i
            Return recCntrlList
        End Function

        ''' <summary>
        ''' Shadows gives this class a Page typed as BasePage. Code that holds the control through a
        ''' base-class reference still gets the base property, and a page that is not a BasePage
        ''' makes the CType throw.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
