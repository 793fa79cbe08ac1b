' Declares the page class for an entry form that creates one recruiting recruiter record and shows
' a table of applicants beneath it. The class itself runs no page logic: its constructor calls an
' empty hook, two read-only properties return the request's profile and application object as more
' specific types, and every other member is a protected field for one server control. The form's
' three text inputs are grouped under a record control, and each input has its own set of five
' validators. The applicant table has search, two filter drop-downs, add, delete and export
' buttons, pagination and sortable column headers. Save and Cancel buttons close the page.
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
''' Implementing IRequiresSessionState is only a marker: it tells ASP.NET to give this page
''' read-write session state, and without it the request's Session is Nothing while this page runs.
''' </summary>
Public Class AddRecruitingRecruiterPage
        Inherits ZenvoVo.UI.BaseApplicationPage

  Implements System.Web.SessionState.IRequiresSessionState
  
  ''' <summary>
  ''' The constructor runs when ASP.NET creates the page object, before any control is built. At
  ''' that point every control field below is still Nothing.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub
  
  ''' <summary>
  ''' This method is public and empty, and the constructor calls it once for each page instance.
  ''' Anything added here runs before the control tree exists, so it must not use the control
  ''' fields, which are all still Nothing at this point.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Overloads hides a base member with the same signature. With Option Strict On, CType passes a
  ''' Nothing profile through as Nothing, and it throws InvalidCastException if the profile object
  ''' is of some other type.
  ''' </summary>
  Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
    Get
      Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
    End Get
  End Property
  
  ''' <summary>
  ''' This returns the HttpApplication that is serving the current request, cast to the global_asax
  ''' class. If another application class handles the request, the cast throws InvalidCastException.
  ''' Because the property is Shadows, code that holds the page through a base-class reference still
  ''' gets the base member.
  ''' </summary>
  Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
    Get
      Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
    End Get
  End Property
  
  ''' <summary>
  ''' ASP.NET assigns each server control to the protected field whose name matches that control's
  ''' ID. Renaming a field breaks that match, and the field stays Nothing. Shadows hides any base
  ''' member with the same name, so only code typed as this class reaches these fields.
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
  ''' RecruiterCode is an editable FieldValueTextBox, while the display page declares a
  ''' FieldValueLiteral with the same name. The five validator fields that follow appear in the same
  ''' order for RecruiterName and Notes, so add or remove validators for all three inputs together.
  ''' </summary>
  Protected Shadows RecruiterCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
  Protected Shadows RecruiterCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
  Protected Shadows RecruiterCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
  Protected Shadows RecruiterCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	
  Protected Shadows RecruiterCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
  Protected Shadows RecruiterCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	
  Protected Shadows RecruiterNameLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruiterName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
  Protected Shadows RecruiterNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
  Protected Shadows RecruiterNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
  Protected Shadows RecruiterNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	
  Protected Shadows RecruiterNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
  Protected Shadows RecruiterNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	
  Protected Shadows NotesLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows Notes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
  Protected Shadows NotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
  Protected Shadows NotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
  Protected Shadows NotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
	
  Protected Shadows NotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
  Protected Shadows NotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
	
  ''' <summary>
  ''' This type comes from a namespace specific to this page. The display page declares a field with
  ''' the same name but of a different type from its own namespace, so the two fields cannot be
  ''' swapped.
  ''' </summary>
  Protected Shadows RecruitingRecruiterRecordControl As ZenvoVo.UI.Controls.AddRecruitingRecruiterPage.RecruitingRecruiterRecordControl
	
  Protected Shadows ApplicantTableIcon As BaseClasses.Web.UI.WebControls.Image
	
  Protected Shadows ApplicantTableTitle As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows ApplicantTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
	
  Protected Shadows ApplicantTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	
  Protected Shadows ApplicantSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
	
  Protected Shadows ApplicantSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
	
  ''' <summary>
  ''' ThemeButton and Pagination come from the GalveTor.UI namespace, while most other controls come
  ''' from BaseClasses.
  ''' </summary>
  Protected Shadows ApplicantSearchButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows ReferenceFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows ReferenceFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  Protected Shadows JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows JobCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows JobCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  Protected Shadows ApplicantAddButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantDeleteButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantExportButton As GalveTor.UI.ThemeButton
	
  Protected Shadows ApplicantPagination As GalveTor.UI.Pagination
	
  ''' <summary>
  ''' Each column header declared as a FieldSortControl is paired with a LinkButton whose name adds
  ''' the suffix Button. ObjectiveLabel, MedicalInformationLabel and OtherInformationLabel are plain
  ''' Literals, so those three columns have no sort control.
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
  ''' The repeater's name ends in 0 and must match its control ID exactly. It belongs to the
  ''' applicant table declared on the next line.
  ''' </summary>
  Protected Shadows ApplicantTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	
  ''' <summary>
  ''' Like the record control, this table type is specific to this page and is separate from the
  ''' same-named type on the display page.
  ''' </summary>
  Protected Shadows ApplicantTableControl As ZenvoVo.UI.Controls.AddRecruitingRecruiterPage.ApplicantTableControl
	
  ''' <summary>
  ''' Save and Cancel appear only on this entry page. The display page has a single OK button in
  ''' their place.
  ''' </summary>
  Protected Shadows SaveButton As GalveTor.UI.ThemeButton
	
  Protected Shadows CancelButton As GalveTor.UI.ThemeButton
	
  Protected Shadows PageFooter As ZenvoVo.UI.Footer
	
  ''' <summary>
  ''' Head1, Form1 and Body1 use the standard System.Web HtmlControls types, unlike the BaseClasses
  ''' controls above.
  ''' </summary>
  Protected Shadows ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	
  Protected Shadows Form1 As System.Web.UI.HtmlControls.HtmlForm
	
  Protected Shadows Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
	
End Class

End Namespace
