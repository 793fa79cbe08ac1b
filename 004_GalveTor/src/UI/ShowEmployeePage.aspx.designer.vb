Option Strict On
Option Explicit On
Option Infer Off

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Partial Public Class ShowEmployeePage
    Inherits GalveTor.UI.BaseApplicationPage
    
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    
    Protected WithEvents ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates
    
    Protected WithEvents PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings
    
    Protected WithEvents EmployeeDialogIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents EmployeeDialogTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeNoLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeNo As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents FullNameLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents FullName As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents HireStartDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents HireStartDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents HireEndDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents HireEndDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents SocialSecurityNoLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents SocialSecurityNo As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents DriverLicenseNoLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents DriverLicenseNo As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents HealthCareNoLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents HealthCareNo As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents CurrentPositionIDLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents CurrentPositionID As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents WageTypeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents WageType As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents DepartmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents DepartmentCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents NotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Notes As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    Protected WithEvents NotesRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    Protected WithEvents NotesTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    Protected WithEvents NotesFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    Protected WithEvents NotesRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    Protected WithEvents NotesCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
    
    Protected WithEvents MaritalStatusLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents MaritalStatus As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents GenderLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Gender As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents BloodTypeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents BloodType As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents BirthDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents BirthDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents HobbysLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Hobbys As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents StreetLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Street As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents ApartmentLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Apartment As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents CityLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents City As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents StateLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents State As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents CountryLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Country As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents ZipLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents Zip As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents OfficePhoneLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents OfficePhone As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents PhoneExtLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents PhoneExt As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents HomePhoneLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents HomePhone As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents CellPhoneLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents CellPhone As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents EMailLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EMail As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents EmergencyContactNameLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmergencyContactName As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents EmergencyPhone1Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmergencyPhone1 As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents EmergencyPhone2Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmergencyPhone2 As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    
    Protected WithEvents EmergencyNoteLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmergencyNote As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    Protected WithEvents EmergencyNoteRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    Protected WithEvents EmergencyNoteTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    Protected WithEvents EmergencyNoteFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    Protected WithEvents EmergencyNoteRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    Protected WithEvents EmergencyNoteCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
    
    Protected WithEvents MedicalInformationLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents MedicalInformation As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    Protected WithEvents MedicalInformationRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    Protected WithEvents MedicalInformationTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    Protected WithEvents MedicalInformationFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    Protected WithEvents MedicalInformationRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    Protected WithEvents MedicalInformationCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
    
    Protected WithEvents OtherInformationLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents OtherInformation As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
    Protected WithEvents OtherInformationRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
    Protected WithEvents OtherInformationTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
    Protected WithEvents OtherInformationFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
    
    Protected WithEvents OtherInformationRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
    Protected WithEvents OtherInformationCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
    
    Protected WithEvents EmployeeRecordControl As Global.GalveTor.UI.Controls.ShowEmployeePage.EmployeeRecordControl
    
    Protected WithEvents EmployeePositionTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents EmployeePositionTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeePositionTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
    Protected WithEvents EmployeePositionTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
    
    Protected WithEvents PositionIDLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents PositionIDLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents StartDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents StartDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EndDateLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EndDateLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents NoteLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents NoteLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EmployeePositionTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
    
    Protected WithEvents EmployeePositionTableControl As Global.GalveTor.UI.Controls.ShowEmployeePage.EmployeePositionTableControl
    
    Protected WithEvents EmployeeExperianceTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents EmployeeExperianceTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeExperianceTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
    Protected WithEvents EmployeeExperianceTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
    
    Protected WithEvents Date1Label As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents Date1LabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents Date2Label1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents Date2Label1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ExperianceLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents ExperianceLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ExplanationLabel As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeExperianceTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
    
    Protected WithEvents EmployeeExperianceTableControl As Global.GalveTor.UI.Controls.ShowEmployeePage.EmployeeExperianceTableControl
    
    Protected WithEvents EmployeeEducationTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents EmployeeEducationTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeEducationTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
    Protected WithEvents EmployeeEducationTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
    
    Protected WithEvents Date1Label1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents Date1Label1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents Date2Label3 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents Date2Label3Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents EducationLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents EducationLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ExplanationLabel1 As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents EmployeeEducationTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
    
    Protected WithEvents EmployeeEducationTableControl As Global.GalveTor.UI.Controls.ShowEmployeePage.EmployeeEducationTableControl
    
    Protected WithEvents OKButton As Global.GalveTor.UI.ThemeButton
    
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
