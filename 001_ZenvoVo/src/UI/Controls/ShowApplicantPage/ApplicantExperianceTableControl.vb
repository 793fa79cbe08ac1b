' Gives typed access to the experience table on the applicant display page: its header image,
' title, paging control and column header literals, and its row controls as
' ApplicantExperianceTableControlRecordControl. Control properties repeat a recursive search by ID
' on every read. To reach the selected record, GetSelectedRecord goes through
' GetSelectedRecordControl, which casts the base class's selected record component, and then calls
' that row's GetRecord. When nothing is selected, or the row has no record, the result is Nothing.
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

#Region "ApplicantExperianceTableControl Class"

    <System.Web.UI.ToolboxData("<{0}:ApplicantExperianceTableControl runat=server></{0}:ApplicantExperianceTableControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantExperianceTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The hook-up method it calls has an empty body, so no event handlers exist after
        ''' construction.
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
        ''' Each read runs a fresh recursive lookup under this control. A wrong control type makes
        ''' CType throw InvalidCastException, and a Nothing result is returned as is.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The paging control is located by ID like the other controls. Code that uses it must
        ''' allow for Nothing if the markup lacks a control with this ID.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' Date1Label1, Date2Label3, ExperianceLabel1 and ExplanationLabel1 must match the markup
        ''' IDs exactly, since the strings are the only link between them.
        ''' </summary>
        Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region


#Region " Public Properties, Shadowing Base Methods "

        ''' <summary>
        ''' Two possible Nothing results reach the caller: no selected row, or a selected row whose
        ''' GetRecord finds no data. The readWrite flag is passed straight through.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantExperianceRecord
            Dim myCtl As ApplicantExperianceTableControlRecordControl = Me.GetSelectedRecordControl()
            If (myCtl Is Nothing) Then
                Return Nothing
            Else
                Return myCtl.GetRecord(readWrite)
            End If
        End Function

        ''' <summary>
        ''' Narrows the base class's selected component to this table's row type. DirectCast throws
        ''' rather than returning Nothing if the component is of another type.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As ApplicantExperianceTableControlRecordControl
            Dim recComp As IRecordComponent = MyBase.GetSelectedRecordComponent()
            If (recComp Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(recComp, ApplicantExperianceTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Builds a typed array exactly as long as the child list. For example, five children give
        ''' an array with upper bound 4, and zero children give an empty array because the upper
        ''' bound becomes -1. Each element is cast with DirectCast, so any foreign child type
        ''' throws.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantExperianceTableControlRecordControl()
            Dim ar As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtl(ar.Length - 1) As ApplicantExperianceTableControlRecordControl
            Dim i As Integer = 0
            For i = 0 To ar.Length - 1
                recCtl(i) = DirectCast(ar(i), ApplicantExperianceTableControlRecordControl)
            Next

            Return recCtl
        End Function

        ''' <summary>
        ''' Shadows the inherited Page with a BasePage-typed one. The cast fails with an exception
        ''' if the page is not a BasePage.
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
