#If Not DESIGN Then
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

#End Region

#Region "AddRecruitingQualificationPage Class"

Public Class AddRecruitingQualificationPage
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected RecruitingQualificationDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingQualificationDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected QualificationCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected QualificationCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected QualificationCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected QualificationCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected QualificationCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected QualificationCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected QualificationCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected QualificationNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected QualificationName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected QualificationNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected QualificationNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected QualificationNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected QualificationNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected QualificationNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Notes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected NotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected NotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected NotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected NotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected NotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RecruitingQualificationRecordControl As ZenvoVo.UI.Controls.AddRecruitingQualificationPage.RecruitingQualificationRecordControl
    Protected ApplicantQualificationTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ApplicantQualificationTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected ApplicantQualificationTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected ApplicantQualificationTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected IDLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected IDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected IDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected DegreeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DegreeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected DegreeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected ApplicantQualificationAddButton As ThemeButton
    Protected ApplicantQualificationDeleteButton As ThemeButton
    Protected ApplicantQualificationExportButton As ThemeButton
    Protected ApplicantQualificationPagination As Pagination
    Protected IDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected IDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DegreeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DegreeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ApplicantQualificationTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ApplicantQualificationTableControl As ZenvoVo.UI.Controls.AddRecruitingQualificationPage.ApplicantQualificationTableControl
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Helper Properties"

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance(), ASP.global_asax)
        End Get
    End Property
#End Region

    Public Sub New()
        AddSpecialEventHookUps
    End Sub

    Public Sub AddSpecialEventHookUps()

    End Sub

End Class

#End Region

End Namespace
#End If
