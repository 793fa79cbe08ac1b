Option Strict On

Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business

Namespace UI.Controls.ShowRecruitingJobPage

    '
    '	The row record control of ApplicantTableControl: one applicant of the job shown.
    '

    <System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Construction runs AddSpecialEventHookUps, so any handler wiring added there is in place
        ''' before the control takes part in the page lifecycle.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Passes readWrite straight to GetRecordData and casts the result; a Nothing result comes
        ''' back as Nothing, while data of another type raises InvalidCastException.
        ''' </summary>
        Public Function GetRecord(readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
            Return CType(Me.GetRecordData(readWrite), ApplicantRecord)
        End Function

        ''' <summary>
        ''' Shadows the inherited Page to return it typed as BasePage; the cast fails if the hosting
        ''' page does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
