' Gives typed access to the education table on the applicant display page. It covers the header
' image, title, paging control and column header labels, plus the selected or child row controls
' cast to ApplicantEducationTableControlRecordControl. Each control property searches the control
' tree by ID on every read rather than caching a reference. Selection runs through the base class:
' GetSelectedRecord asks GetSelectedRecordControl for the row, which asks the base for the
' selected record component, and that row then supplies its ApplicantEducationRecord. A Nothing at
' any step comes back to the caller as Nothing.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports ZenvoVo.Business

#End Region

Namespace UI.Controls.ShowApplicantPage

#Region "ApplicantEducationTableControl Class"

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:ApplicantEducationTableControl runat=server></{0}:ApplicantEducationTableControl>")> _
    Public Class ApplicantEducationTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' AddSpecialEventHookUps is empty, so construction attaches no handlers. Anything added
        ''' there runs before this instance has been given its child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

#Region "Event Handlers"

        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Helper Functions"
#End Region

#Region "Control Properties"

        ''' <summary>
        ''' Looks the image up by ID under this control each time it is read. If the found control
        ''' is another type, CType throws InvalidCastException; a Nothing result passes through
        ''' unchanged, so callers should check it.
        ''' </summary>
        Public ReadOnly Property ApplicantEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The paging control is found the same way, so it can only be returned once it sits
        ''' somewhere under this table control.
        ''' </summary>
        Public ReadOnly Property ApplicantEducationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The four header literals are located by these exact ID strings, so renaming a control in
        ''' the markup means changing the matching string here as well.
        ''' </summary>
        Public ReadOnly Property Date1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Date2Label1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EducationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region


#Region " Public Properties, Shadowing Base Methods "

        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise the readWrite flag goes unchanged to
        ''' the row's GetRecord, so this method adds only the typed cast.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantEducationRecord
            Dim myCtl As ApplicantEducationTableControlRecordControl = Me.GetSelectedRecordControl()
            If (myCtl Is Nothing) Then
                Return Nothing
            Else
                Return myCtl.GetRecord(readWrite)
            End If
        End Function

        Public Overloads Function GetSelectedRecordControl() As ApplicantEducationTableControlRecordControl
            Dim recComp As IRecordComponent = MyBase.GetSelectedRecordComponent()
            If (recComp Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(recComp, ApplicantEducationTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Copies every child record component into an array of the same length. With three rows,
        ''' ar.Length is 3, the array is declared with upper bound 2 and filled at indices 0 to 2.
        ''' With no rows the upper bound is -1, which VB treats as an empty array. DirectCast throws
        ''' if any child is not an ApplicantEducationTableControlRecordControl.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantEducationTableControlRecordControl()
            Dim ar As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtl(ar.Length - 1) As ApplicantEducationTableControlRecordControl
            Dim i As Integer = 0
            For i = 0 To ar.Length - 1
                recCtl(i) = DirectCast(ar(i), ApplicantEducationTableControlRecordControl)
            Next

            Return recCtl
        End Function

        ''' <summary>
        ''' Uses Shadows rather than an override, so only code holding this class's type sees the
        ''' BasePage-typed version. The DirectCast throws if the hosting page does not derive from
        ''' BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
#End Region

    End Class

#End Region

End Namespace
