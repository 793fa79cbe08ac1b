' Declares the server-control fields of a read-only page that shows one recruiting job and lists
' its applicants in a searchable, filterable, sortable, paged table. Job values sit in
' FieldValueLiteral controls with only caption Literals beside them, so the page declares no input
' validators. ASP.NET binds each protected field to the markup control whose ID matches its name,
' so names and IDs change together. The constructor calls the hook-up method once per page
' instance, and IRequiresSessionState gives the page read-write session access.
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

Partial Public Class ShowRecruitingJobPage
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Page-level controls. As with every field here, they are Nothing until the control tree
        ''' is built after construction.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        Protected PageHeader As Header
        Protected Menu As Menu
        Protected RecruitingJobDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected RecruitingJobDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each job column has two controls: a Literal caption and a FieldValueLiteral showing the
        ''' value, for example JobCodeLabel with JobCode. There are no text boxes or validators, so
        ''' this page takes no input for the job.
        ''' </summary>
        Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected JobNameLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected JobTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobTypeCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected JobQualificationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobQualifications As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected JobDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected HoursLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Hours As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SalaryLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Salary As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' The record control type is the ShowRecruitingJobPage variant from a per-page namespace.
        ''' It is a different type from the edit page's control of the same name.
        ''' </summary>
        Protected RecruitingJobRecordControl As ZenvoVo.UI.Controls.ShowRecruitingJobPage.RecruitingJobRecordControl
        Protected ApplicantTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected ApplicantTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected ApplicantTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected ApplicantTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected ApplicantSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected ApplicantSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected ApplicantSearchButton As ThemeButton
        ''' <summary>
        ''' ReferenceLabel is the filter caption Literal, and ReferenceLabel1 below is the sortable
        ''' header; the suffix keeps the IDs unique. RecruiterCodeLabel and RecruiterCodeLabel1
        ''' follow the same split.
        ''' </summary>
        Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ReferenceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected ReferenceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected RecruiterCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected RecruiterCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' Grid commands here are New, Edit, Delete and Export. This page declares no grid Save
        ''' button.
        ''' </summary>
        Protected ApplicantNewButton As ThemeButton
        Protected ApplicantEditButton As ThemeButton
        Protected ApplicantDeleteButton As ThemeButton
        Protected ApplicantExportButton As ThemeButton
        Protected ApplicantPagination As Pagination
        ''' <summary>
        ''' Sortable headers come in pairs: a FieldSortControl and its LinkButton with the Button
        ''' suffix. For example, FullNameLabel pairs with FullNameLabelButton.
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
        ''' Objective, and further down the medical and other information headers, are plain
        ''' Literals, so those columns have no sort link.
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
        ''' Rows of the applicant grid. The 0 suffix is part of the ID and must match the markup.
        ''' </summary>
        Protected ApplicantTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected ApplicantTableControl As ZenvoVo.UI.Controls.ShowRecruitingJobPage.ApplicantTableControl
        ''' <summary>
        ''' OKButton is the only page-level button; the edit page declares SaveButton and
        ''' CancelButton instead.
        ''' </summary>
        Protected OKButton As ThemeButton
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

        ''' <summary>
        ''' The base page constructor runs first, then the hook-ups.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Runs once per page instance at construction, before any control field is set, so
            ' anything attached here must target the page itself.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each page class declares its own copy of this method, separate from the edit page's
        ''' method of the same name.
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
