#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data

Imports System
Imports System.Web.UI

Imports ZenvoVo.Business
Imports ZenvoVo.Data

#End Region

  
Namespace UI.Controls.ShowRecruitingRecruiterPage

#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' Displays one recruiter record as a read-only set of labels and field values, and returns
    ''' that record with its specific type. Each child-control property finds its control by ID with
    ''' a recursive search of this control's tree on every read, so nothing is cached. The
    ''' constructor runs AddSpecialEventHookUps, which currently adds no handlers. GetRecord relies
    ''' on the base class's GetRecordData, and Page narrows the inherited page to BasePage.
    ''' </summary>
    <PersistChildren(True), _
         ToolboxData("<{0}:RecruitingRecruiterRecordControl runat=server></{0}:RecruitingRecruiterRecordControl>"), _
         System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class RecruitingRecruiterRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            ' Because this runs inside the constructor, any handler added to
            ' AddSpecialEventHookUps is attached before the control takes part in the page
            ' lifecycle.
            Me.AddSpecialEventHookUps()
        End Sub


        Public Sub AddSpecialEventHookUps()
            'No events to hook up.
        End Sub

#End Region

#Region "Section 5: Do not modify this section."

        Public ReadOnly Property RecruitingRecruiterDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' If no control has this ID, the search result is Nothing and CType passes Nothing
                ' through. If the control found has a different type, CType throws
                ' InvalidCastException. The properties below follow the same pattern.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property RecruitingRecruiterDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Field values use FieldValueLiteral, while their captions, such as
                ' RecruiterCodeLabel, are plain Literal controls. Each value property is paired
                ' with a label property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RecruiterNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RecruiterName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


#End Region

#Region "Section 6: Do not modify this section."

        Public Function GetRecord(ByVal readWrite As Boolean) As RecruitingRecruiterRecord

            ' readWrite is passed to the base class unchanged. DirectCast throws if the base
            ' returns a different record type, and a Nothing result comes back as Nothing.
            Return DirectCast(Me.GetRecordData(readWrite), RecruitingRecruiterRecord)

        End Function

        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' CType throws if the hosting page is not a BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
