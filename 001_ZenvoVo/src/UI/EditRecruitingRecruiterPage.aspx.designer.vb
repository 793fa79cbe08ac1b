Option Strict On
Option Explicit On

Namespace UI

Public Class EditRecruitingRecruiterPage
    Inherits ZenvoVo.UI.BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
  
#Region "Section 1: Do not modify this section."

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

    Public Sub AddSpecialEventHookUps()
        '---Special Event Hook Stubs here.
    End Sub

    Public Sub New()
        MyBase.New
        'Set handlers for events.
        AddSpecialEventHookUps()
    End Sub

#Region "Section 2: Do not modify this section."

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As ZenvoVo.UI.Header
    Protected Menu As ZenvoVo.UI.Menu
    Protected RecruitingRecruiterDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingRecruiterDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected RecruiterCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected RecruiterCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected RecruiterCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected RecruiterCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected RecruiterCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RecruiterNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected RecruiterNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected RecruiterNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected RecruiterNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected RecruiterNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected RecruiterNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Notes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected NotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected NotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected NotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected NotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected NotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RecruitingRecruiterRecordControl As ZenvoVo.UI.Controls.EditRecruitingRecruiterPage.RecruitingRecruiterRecordControl
    Protected ApplicantTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ApplicantTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected ApplicantTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected ApplicantTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected ApplicantSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected ApplicantSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected ApplicantSearchButton As GalveTor.UI.ThemeButton
    Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ReferenceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected ReferenceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected JobCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected ApplicantAddButton As GalveTor.UI.ThemeButton
    Protected ApplicantEditButton As GalveTor.UI.ThemeButton
    Protected ApplicantDeleteButton As GalveTor.UI.ThemeButton
    Protected ApplicantSaveButton As GalveTor.UI.ThemeButton
    Protected ApplicantExportButton As GalveTor.UI.ThemeButton
    Protected ApplicantPagination As GalveTor.UI.Pagination
    Protected ApplicantNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ApplicantNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FullNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FullNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReferenceLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReferenceLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected JobCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected JobCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DepartmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ObjectiveLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected SocialSecurityNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SocialSecurityNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DriverLicenseNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DriverLicenseNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected HealthCareNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected HealthCareNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected GroupCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected GroupCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected MaritalStatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected MaritalStatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected GenderLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected GenderLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BloodTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BloodTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BirthDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BirthDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StreetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StreetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ApartmentLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ApartmentLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected OfficePhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected OfficePhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PhoneExtLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PhoneExtLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected HomePhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected HomePhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CellPhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CellPhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected EMailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected EMailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PersonalWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PersonalWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected MedicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected OtherInformationLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ApplicantTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ApplicantTableControl As ZenvoVo.UI.Controls.EditRecruitingRecruiterPage.ApplicantTableControl
    Protected SaveButton As GalveTor.UI.ThemeButton
    Protected CancelButton As GalveTor.UI.ThemeButton
    Protected PageFooter As ZenvoVo.UI.Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region
  
End Class

End Namespace
