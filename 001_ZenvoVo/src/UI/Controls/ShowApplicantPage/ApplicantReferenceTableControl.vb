' Gives typed access to the reference table on the applicant display page: header image, title,
' paging control and the literals captioning the name, title, company, address and phone columns.
' It also exposes the selected row and all rows as ApplicantReferenceTableControlRecordControl.
' The getters re-run a recursive search by ID on each read instead of holding references.
' GetSelectedRecord walks from the base class's selected record component, through
' GetSelectedRecordControl, to that row's GetRecord, and returns Nothing as soon as any step has
' nothing to give.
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

#Region "ApplicantReferenceTableControl Class"

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:ApplicantReferenceTableControl runat=server></{0}:ApplicantReferenceTableControl>")> _
    Public Class ApplicantReferenceTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The called hook-up method is empty, so a new instance has no special handlers attached.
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
        ''' Looked up by ID under this control on every access. CType throws InvalidCastException if
        ''' a control of another type carries this ID.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Found like the other controls. A Nothing result here means no control with this ID
        ''' exists beneath the table control.
        ''' </summary>
        Public ReadOnly Property ApplicantReferenceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The five column caption literals are tied to the markup only through these ID strings. A
        ''' renamed markup control makes its getter return Nothing instead of failing at compile
        ''' time.
        ''' </summary>
        Public ReadOnly Property NameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TitleLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CompanyLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property AddressLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region


#Region " Public Properties, Shadowing Base Methods "

        ''' <summary>
        ''' Hands readWrite to the selected row's GetRecord unchanged. Returns Nothing if no row is
        ''' selected or the row holds no record.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord
            Dim myCtl As ApplicantReferenceTableControlRecordControl = Me.GetSelectedRecordControl()
            If (myCtl Is Nothing) Then
                Return Nothing
            Else
                Return myCtl.GetRecord(readWrite)
            End If
        End Function

        ''' <summary>
        ''' Casts the base class's selected component to this table's row type. A component of any
        ''' other type makes DirectCast throw rather than return Nothing.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As ApplicantReferenceTableControlRecordControl
            Dim recComp As IRecordComponent = MyBase.GetSelectedRecordComponent()
            If (recComp Is Nothing) Then
                Return Nothing
            End If
            Return DirectCast(recComp, ApplicantReferenceTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Sizes the result to the child count and casts child by child. Two rows give upper bound
        ''' 1 and indices 0 and 1, while no rows give upper bound -1, an empty array. A child of
        ''' another type throws.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantReferenceTableControlRecordControl()
            Dim ar As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtl(ar.Length - 1) As ApplicantReferenceTableControlRecordControl
            Dim i As Integer = 0
            For i = 0 To ar.Length - 1
                recCtl(i) = DirectCast(ar(i), ApplicantReferenceTableControlRecordControl)
            Next

            Return recCtl
        End Function

        ''' <summary>
        ''' The Shadows property returns the page typed as BasePage and throws if the page derives
        ''' from something else.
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
