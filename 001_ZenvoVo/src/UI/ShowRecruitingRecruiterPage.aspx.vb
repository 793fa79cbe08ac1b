' Declares the page class for a read-only view of one recruiting recruiter record, with a table of
' applicants beneath it. Its constructor, hook method and two typed accessors match those of the
' entry page. The recruiter's three fields are declared here as display literals rather than text
' boxes, and no validators are declared. The applicant table adds New and Edit buttons next to
' Delete and Export, and the page closes with a single OK button.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.Business
Imports ZenvoVo.Data


Imports ZenvoVo.UI

#End Region

Namespace UI

''' <summary>
''' The session marker interface gives this page read-write session state, just as it does for the
''' entry page.
''' </summary>
Public Class ShowRecruitingRecruiterPage
        Inherits ZenvoVo.UI.BaseApplicationPage

  Implements System.Web.SessionState.IRequiresSessionState
  
  ''' <summary>
  ''' The constructor runs before any control is created, so every control field is Nothing when
  ''' AddSpecialEventHookUps runs.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub
  
  ''' <summary>
  ''' This method is empty and runs once per page instance. Code added here cannot use the control
  ''' fields yet.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' The cast returns Nothing when the profile is Nothing, and it throws InvalidCastException when
  ''' the profile is of another type.
  ''' </summary>
  Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
    Get
      Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
    End Get
  End Property
  
  ''' <summary>
  ''' Unlike the other two pages, this property is declared Overloads rather than Shadows. Overloads
  ''' hides only a base member with the same signature, while a base member with another signature
  ''' stays visible through this class.
  ''' </summary>
  Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
    Get
      Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
    End Get
  End Property
  
  ''' <summary>
  ''' Each protected field receives the server control whose ID matches its name. A field with no
  ''' matching control stays Nothing.
  ''' </summary>
  Protected Shadows Head1 As System.Web.UI.HtmlControls.HtmlHead
	
  Protected Shadows ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
	
  Protected Shadows PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
	
  Protected Shadows SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
	
  Protected Shadows PageHeader As ZenvoVo.UI.Header
	
  Protected Shadows Menu As ZenvoVo.UI.Menu
	
  Protected Shadows RecruitingRecruiterDialogIcon As BaseClasses.Web.UI.WebControls.Image
	
  Protected Shadows RecruitingRecruiterDialogTitle As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	
  ''' <summary>
  ''' RecruiterCode, RecruiterName and Notes are FieldValueLiterals here, so this page has no input
  ''' fields and no validator fields for them.
  ''' </summary>
  Protected Shadows RecruiterCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	
  Protected Shadows RecruiterNameLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruiterName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	
  Protected Shadows NotesLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows Notes As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	
  ''' <summary>
  ''' This type comes from this page's own controls namespace. It is not the record control type
  ''' that the entry page uses.
  ''' </summary>
  Protected Shadows RecruitingRecruiterRecordControl As ZenvoVo.UI.Controls.ShowRecruitingRecruiterPage.RecruitingRecruiterRecordControl
	
  Protected Shadows ApplicantTableIcon As BaseClasses.Web.UI.WebControls.Image
	
  Protected Shadows ApplicantTableTitle As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows ApplicantTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
	
  Protected Shadows ApplicantTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	
  Protected Shadows ApplicantSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
	
  Protected Shadows ApplicantSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
	
  Protected Shadows ApplicantSearchButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows ReferenceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows ReferenceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  Protected Shadows JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows JobCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows JobCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  ''' <summary>
  ''' This table declares New and Edit buttons where the entry page declares only Add. Delete and
  ''' Export appear on both pages.
  ''' </summary>
  Protected Shadows ApplicantNewButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantEditButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantDeleteButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantExportButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantPagination As GalveTor.UI.Pagination
	
  ''' <summary>
  ''' Sortable headers come in pairs: a FieldSortControl and a LinkButton with the suffix Button.
  ''' ObjectiveLabel, MedicalInformationLabel and OtherInformationLabel are Literals and have no
  ''' sort button.
  ''' </summary>
  Protected Shadows ApplicantNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows ApplicantNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows FullNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows FullNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows ReferenceLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows ReferenceLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows JobCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows JobCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows DepartmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows ObjectiveLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows SocialSecurityNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows SocialSecurityNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows DriverLicenseNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows DriverLicenseNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows HealthCareNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows HealthCareNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows GroupCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows GroupCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows MaritalStatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows MaritalStatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows GenderLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows GenderLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows BloodTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows BloodTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows BirthDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows BirthDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows StreetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows StreetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows ApartmentLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows ApartmentLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows CountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows CountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows OfficePhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows OfficePhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows PhoneExtLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows PhoneExtLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows HomePhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows HomePhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows CellPhoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows CellPhoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows EMailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows EMailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows PersonalWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows PersonalWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows MedicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows OtherInformationLabel As BaseClasses.Web.UI.WebControls.Literal
	
  ''' <summary>
  ''' The repeater name ends in 0 and must match its control ID. It is the repeater for the
  ''' applicant table declared next.
  ''' </summary>
  Protected Shadows ApplicantTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	
  ''' <summary>
  ''' This applicant table type is specific to this page and is not interchangeable with the type on
  ''' the entry page.
  ''' </summary>
  Protected Shadows ApplicantTableControl As ZenvoVo.UI.Controls.ShowRecruitingRecruiterPage.ApplicantTableControl
	
  ''' <summary>
  ''' OK is this page's only closing button. The entry page has Save and Cancel instead.
  ''' </summary>
  Protected Shadows OKButton As GalveTor.UI.ThemeButton
	
  Protected Shadows PageFooter As ZenvoVo.UI.Footer
	
  Protected Shadows ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	
  Protected Shadows Form1 As System.Web.UI.HtmlControls.HtmlForm
	
  Protected Shadows Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
	
End Class

End Namespace
