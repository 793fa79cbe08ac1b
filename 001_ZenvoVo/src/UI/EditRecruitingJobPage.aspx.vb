' Declares the server-control fields of a page that edits one recruiting job record and lists that
' job's applicants in a searchable, filterable, sortable, paged table. ASP.NET binds each
' protected field to the markup control whose ID matches its name, so a field and its control ID
' must always be renamed together. The fields fall into three groups: page chrome, the job form
' with its text boxes and validators, and the applicant grid with its search, filter, sort and
' paging controls. The constructor calls the hook-up method once per page instance, before the
' control tree exists. IRequiresSessionState gives the page read-write access to session state.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.UI.BaseApplicationPage
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Utils


#End Region

  
Namespace UI

#Region "Section 1: Do Not Modify This Section."

Partial Public Class EditRecruitingJobPage
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Page-level controls come first. Like every field here, each stays Nothing until the
        ''' control tree is built later in the request, so it can be used from Init onward but not
        ''' from the constructor.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        Protected PageHeader As Header
        ''' <summary>
        ''' The field is named Menu and is typed Menu. VB allows a member to share its type's name.
        ''' The type is looked up in the enclosing UI namespace before the file's Imports are
        ''' searched.
        ''' </summary>
        Protected Menu As Menu
        Protected RecruitingJobDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected RecruitingJobDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each job column gets the same seven controls in the same order: a Literal caption, a
        ''' FieldValueTextBox for input, then required, max-length, field-value, record-level custom
        ''' and plain custom validators. For example, the Hours group runs from HoursLabel through
        ''' HoursCustomValidator. Adding a column means adding all seven, under names that match the
        ''' markup IDs.
        ''' </summary>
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
        ''' <summary>
        ''' The record control's type comes from the per-page namespace
        ''' ZenvoVo.UI.Controls.EditRecruitingJobPage. It is therefore a different type from the
        ''' show page's record control of the same name, and the two cannot be swapped.
        ''' </summary>
        Protected RecruitingJobRecordControl As ZenvoVo.UI.Controls.EditRecruitingJobPage.RecruitingJobRecordControl
        ''' <summary>
        ''' Applicant grid header: icon, title, a total-items paging control with its label, and a
        ''' search box with its button. Each filter below is kept as a FieldValueFilterControl plus
        ''' its inner DropDownList.
        ''' </summary>
        Protected ApplicantTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected ApplicantTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected ApplicantTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected ApplicantTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected ApplicantSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected ApplicantSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected ApplicantSearchButton As ThemeButton
        ''' <summary>
        ''' ReferenceLabel is a Literal caption for the filter, while ReferenceLabel1 further down
        ''' is the sortable column header. The suffix keeps the two IDs distinct. RecruiterCodeLabel
        ''' and RecruiterCodeLabel1 follow the same split.
        ''' </summary>
        Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ReferenceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected ReferenceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected RecruiterCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected RecruiterCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' Grid commands for applicant rows are Add, Edit, Delete, Save and Export. These are
        ''' separate fields from the page-level SaveButton and CancelButton near the end.
        ''' </summary>
        Protected ApplicantAddButton As ThemeButton
        Protected ApplicantEditButton As ThemeButton
        Protected ApplicantDeleteButton As ThemeButton
        Protected ApplicantSaveButton As ThemeButton
        Protected ApplicantExportButton As ThemeButton
        Protected ApplicantPagination As Pagination
        ''' <summary>
        ''' Column headers follow one pattern: a FieldSortControl plus a LinkButton named with a
        ''' Button suffix. For example, ApplicantNoLabel pairs with ApplicantNoLabelButton, and
        ''' DateLabel pairs with DateLabelButton.
        ''' </summary>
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
        ''' <summary>
        ''' ObjectiveLabel is a plain Literal rather than a FieldSortControl, so this column's
        ''' header has no sort link. MedicalInformationLabel and OtherInformationLabel below are
        ''' typed the same way.
        ''' </summary>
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
        ''' <summary>
        ''' Repeater for the applicant rows. The trailing 0 is part of its ID and must match the
        ''' markup exactly.
        ''' </summary>
        Protected ApplicantTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The table control type is page-specific, like the record control above, so it differs
        ''' from the show page's ApplicantTableControl.
        ''' </summary>
        Protected ApplicantTableControl As ZenvoVo.UI.Controls.EditRecruitingJobPage.ApplicantTableControl
        ''' <summary>
        ''' Page-level buttons for the job record. SaveButton is a different field from
        ''' ApplicantSaveButton, so handlers must be wired to the right one.
        ''' </summary>
        Protected SaveButton As ThemeButton
        Protected CancelButton As ThemeButton
        Protected PageFooter As Footer
        ''' <summary>
        ''' Collects the messages of the validators declared above into one summary.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' Chains to BaseApplicationPage's constructor first, then calls AddSpecialEventHookUps, so
        ''' base setup is done before any hook-up runs.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' ASP.NET creates a new page instance per request, so this runs once per request.
            ' Control fields are still Nothing at this point, so only the page's own events can be
            ' attached here.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public and parameterless. Because the constructor calls it before the control fields are
        ''' set, anything attached here must target the page itself rather than a control field.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            
        End Sub
        
#End Region

#Region "Event Handlers"
        
#Region "Page Events"
        
     
#End Region
         
    End Class
  
#End Region

End Namespace
