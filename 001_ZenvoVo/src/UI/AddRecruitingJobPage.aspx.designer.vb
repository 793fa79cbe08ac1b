Option Strict On
Option Explicit On

Namespace UI

Public Class AddRecruitingJobPage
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
    Protected RecruitingJobDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingJobDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobTypeCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobTypeCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobTypeCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobTypeCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobTypeCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobTypeCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobQualificationsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobQualifications As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobQualificationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobQualificationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobQualificationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobQualificationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobQualificationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected HoursLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Hours As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected HoursRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected HoursTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected HoursFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected HoursRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected HoursCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected SalaryLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Salary As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected SalaryRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected SalaryTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected SalaryFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected SalaryRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected SalaryCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RecruitingJobRecordControl As ZenvoVo.UI.Controls.AddRecruitingJobPage.RecruitingJobRecordControl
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
    Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected RecruiterCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected ApplicantAddButton As GalveTor.UI.ThemeButton
    Protected ApplicantDeleteButton As GalveTor.UI.ThemeButton
    Protected ApplicantExportButton As GalveTor.UI.ThemeButton
    Protected ApplicantPagination As GalveTor.UI.Pagination
    Protected ApplicantNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ApplicantNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FullNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FullNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReferenceLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReferenceLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RecruiterCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RecruiterCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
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
    Protected ApplicantTableControl As ZenvoVo.UI.Controls.AddRecruitingJobPage.ApplicantTableControl
    Protected SaveButton As GalveTor.UI.ThemeButton
    Protected CancelButton As GalveTor.UI.ThemeButton
    Protected PageFooter As ZenvoVo.UI.Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region
  
End Class

End Namespace
