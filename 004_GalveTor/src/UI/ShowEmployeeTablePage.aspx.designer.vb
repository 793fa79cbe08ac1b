Option Strict On
Option Explicit On
Option Infer Off

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Partial Public Class ShowEmployeeTablePage
    Inherits GalveTor.UI.BaseApplicationPage
    
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    
    Protected WithEvents ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates
    
    Protected WithEvents PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings
    
    Protected WithEvents EmployeeTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents EmployeeTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
    Protected WithEvents EmployeeTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
    
    Protected WithEvents EmployeeSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
    
    Protected WithEvents EmployeeSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox
    
    Protected WithEvents EmployeeSearchButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents EmployeeNewButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents EmployeeEditButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents EmployeeDeleteButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents EmployeeExportButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents EmployeePagination As Global.GalveTor.UI.Pagination
    
    Protected WithEvents EmployeeNoLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EmployeeNoLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents FullNameLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents FullNameLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents HireStartDateLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents HireStartDateLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents HireEndDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents HireEndDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents SocialSecurityNoLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents SocialSecurityNoLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents DriverLicenseNoLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents DriverLicenseNoLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents HealthCareNoLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents HealthCareNoLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents CurrentPositionIDLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents CurrentPositionIDLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents WageTypeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents WageTypeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents DepartmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents DepartmentCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents NotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents MaritalStatusLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents MaritalStatusLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents GenderLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents GenderLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents BloodTypeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents BloodTypeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents BirthDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents BirthDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents HobbysLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents StreetLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents StreetLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ApartmentLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents ApartmentLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents CityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents CityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents StateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents StateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents CountryLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents CountryLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ZipLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents ZipLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents OfficePhoneLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents OfficePhoneLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents PhoneExtLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents PhoneExtLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents HomePhoneLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents HomePhoneLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents CellPhoneLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents CellPhoneLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EMailLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EMailLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EmergencyContactNameLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EmergencyContactNameLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EmergencyPhone1Label As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EmergencyPhone1LabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EmergencyPhone2Label As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EmergencyPhone2LabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EmergencyNoteLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Explanation1Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Explanation2Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents MedicalInformationLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents OtherInformationLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
    
    Protected WithEvents EmployeeTableControl As Global.GalveTor.UI.Controls.ShowEmployeeTablePage.EmployeeTableControl
    
    Protected WithEvents PageFooter As Global.GalveTor.UI.Footer
    
    Protected WithEvents ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary
    
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    
    Protected WithEvents Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    Public Sub New()
        MyBase.New
        Me.AddSpecialEventHookUps
    End Sub
    
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property
End Class
End Namespace
