#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Utils

Imports GalveTor.UI.Controls
Imports GalveTor.UI

#End Region

Namespace UI
''' <summary>
''' Implementing IRequiresSessionState makes the runtime load session state with a write lock for
''' each request to this page. Concurrent requests from the same session wait while this page runs.
''' </summary>
Public Class AddEmployeePage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

#Region "Web Form Designer Generated Code"

    ''' <summary>
    ''' The constructor runs before the page builds its control tree, so every WithEvents field
    ''' below is still Nothing here. Anything added to AddSpecialEventHookUps must not touch those
    ''' fields.
    ''' </summary>
    Public Sub New()
        ' VB runs the BaseApplicationPage constructor before this line, so base-class state is
        ' already set up when the hook-up call runs, even though the control fields are not.
        ' AddSpecialEventHookUps is not Overridable. A derived class that shadows it does not
        ' change which method this constructor calls.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This is called from the constructor of every page instance, and each request gets a new
    ''' instance. Code placed here therefore runs once per request, before any control exists.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Declarations"

        ''' <summary>
        ''' Each field is filled from the server control whose ID matches the field name exactly.
        ''' Renaming either the field or the control ID breaks that link and leaves the field
        ''' Nothing. WithEvents is what allows methods to handle these controls' events through
        ''' Handles clauses.
        ''' </summary>
        Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
        ''' <summary>
        ''' In VB, assigning a WithEvents field detaches its Handles-clause handlers from the old
        ''' object and attaches them to the new one. Reassigning one of these fields is therefore
        ''' more than a reference swap. This class declares no Handles clauses, so for now nothing
        ''' is rewired.
        ''' </summary>
        Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        ''' <summary>
        ''' Each field in this region only holds a reference. The control itself, its settings and
        ''' its place in the output all come from the page markup. The order of these declarations
        ''' has no effect on what is rendered.
        ''' </summary>
        Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        ''' <summary>
        ''' The icon and title are declared apart from the input blocks that follow. From the next
        ''' field down, the form is a run of blocks, one for each input.
        ''' </summary>
        Protected WithEvents EmployeeDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected WithEvents EmployeeDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each of the 32 inputs on the form has a Literal partner named by adding Label to the
        ''' input name, as EmployeeNoLabel is to EmployeeNo. Column headers in the sub-tables
        ''' further down also end in Label, but they are separate FieldSortControl or Literal
        ''' fields.
        ''' </summary>
        Protected WithEvents EmployeeNoLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each text input carries the same five validators: required, max length, field value,
        ''' record-level custom and plain custom. All five are named with the field name as prefix,
        ''' matching the IDs in markup. A new field needs the whole set declared under the same
        ''' naming scheme.
        ''' </summary>
        Protected WithEvents EmployeeNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        ''' <summary>
        ''' There are 31 text boxes with five validators each and one drop-down with four. That
        ''' gives this page 159 validator fields. Renaming one input by search and replace must
        ''' cover every validator under its prefix at the same time.
        ''' </summary>
        Protected WithEvents EmployeeNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EmployeeNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EmployeeNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        ''' <summary>
        ''' The record-level custom validator and the plain custom validator are separate objects of
        ''' different types, RecordControlCustomValidator and CustomValidator. Code that configures
        ''' or disables one leaves the other as it is.
        ''' </summary>
        Protected WithEvents EmployeeNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EmployeeNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FullName has the same seven-field shape as EmployeeNo: a label, a text box and five
        ''' validators. Every block without a date link spans exactly seven fields, so counting the
        ''' fields shows at once when one is missing.
        ''' </summary>
        Protected WithEvents FullNameLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents FullName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents FullNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents FullNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents FullNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents FullNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents FullNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' HireStartDate is a FieldValueTextBox, the same type as the plain text fields, so the
        ''' date is entered as text. This class does no parsing of it.
        ''' </summary>
        Protected WithEvents HireStartDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents HireStartDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents HireStartDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents HireStartDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents HireStartDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents HireStartDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents HireStartDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' Only the three date fields (HireStartDate, HireEndDate and BirthDate) carry an
        ''' FvDsHyperLink beside the text box. A new date field declared in this block would need
        ''' its own FvDsHyperLink field to match.
        ''' </summary>
        Protected WithEvents HireStartDateFvDsHyperLink As FvDsHyperLink
        ''' <summary>
        ''' The HireEndDate block is eight fields long, like HireStartDate, because its
        ''' FvDsHyperLink follows the five validators. In all three date blocks the link is the last
        ''' field.
        ''' </summary>
        Protected WithEvents HireEndDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents HireEndDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents HireEndDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents HireEndDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents HireEndDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents HireEndDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents HireEndDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents HireEndDateFvDsHyperLink As FvDsHyperLink
        ''' <summary>
        ''' SocialSecurityNo, DriverLicenseNo and HealthCareNo are three consecutive seven-field
        ''' blocks with identical types. Only the prefix differs, so copying one block and changing
        ''' the prefix gives the others exactly.
        ''' </summary>
        Protected WithEvents SocialSecurityNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents SocialSecurityNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents SocialSecurityNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents SocialSecurityNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents SocialSecurityNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents SocialSecurityNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents SocialSecurityNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents DriverLicenseNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents DriverLicenseNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents DriverLicenseNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents DriverLicenseNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents DriverLicenseNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents DriverLicenseNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents DriverLicenseNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents HealthCareNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents HealthCareNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents HealthCareNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents HealthCareNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents HealthCareNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents HealthCareNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents HealthCareNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' CurrentPositionID is a text box, not a drop-down, so its value is typed in.
        ''' PositionIDLabel1 in the position sub-table shares the PositionID stem, but it is a sort
        ''' header and has no link to this input.
        ''' </summary>
        Protected WithEvents CurrentPositionIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents CurrentPositionID As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents CurrentPositionIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents CurrentPositionIDTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents CurrentPositionIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents CurrentPositionIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents CurrentPositionIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' WageType and DepartmentCode are text boxes as well. Of the 32 inputs, only State is a
        ''' FieldValueDropDown.
        ''' </summary>
        Protected WithEvents WageTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents WageType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents WageTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents WageTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents WageTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents WageTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents WageTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents DepartmentCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents DepartmentCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents DepartmentCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents DepartmentCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents DepartmentCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents DepartmentCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' NotesLabel is the Literal for the employee's Notes text box. NoteLabel, singular,
        ''' further down is a different field: a FieldSortControl that heads a column of the
        ''' position sub-table.
        ''' </summary>
        Protected WithEvents NotesLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents Notes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents NotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents NotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents NotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents NotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents NotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' MaritalStatus, Gender and BloodType are FieldValueTextBox fields like the rest. Each
        ''' keeps the full five-validator set, including the max-length validator that the State
        ''' drop-down lacks.
        ''' </summary>
        Protected WithEvents MaritalStatusLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents MaritalStatus As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents MaritalStatusRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents MaritalStatusTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents MaritalStatusFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents MaritalStatusRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents MaritalStatusCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents GenderLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents Gender As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents GenderRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents GenderTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents GenderFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents GenderRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents GenderCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents BloodTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents BloodType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents BloodTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents BloodTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents BloodTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents BloodTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents BloodTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' BirthDate is the third and last date field with an FvDsHyperLink. It sits between
        ''' BloodType and Street, far from the two hire dates, because field order in this region
        ''' need not follow any grouping.
        ''' </summary>
        Protected WithEvents BirthDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents BirthDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents BirthDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents BirthDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents BirthDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents BirthDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents BirthDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents BirthDateFvDsHyperLink As FvDsHyperLink
        ''' <summary>
        ''' The address inputs run Street, Apartment, City, State, Country and Zip. State breaks the
        ''' seven-field pattern in the middle of this run, so a bulk edit across the address blocks
        ''' must handle it separately.
        ''' </summary>
        Protected WithEvents StreetLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents Street As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents StreetRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents StreetTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents StreetFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents StreetRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents StreetCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents ApartmentLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents Apartment As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents ApartmentRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents ApartmentTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents ApartmentFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents ApartmentRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents ApartmentCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents CityLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents City As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents CityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents CityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents CityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents CityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents CityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' StateLabel is a plain Literal, the same as every other input label. For State, only the
        ''' input type and its validator set differ.
        ''' </summary>
        Protected WithEvents StateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' State is a drop-down rather than a text box, so its set has no
        ''' TextBoxMaxLengthValidator. Every other input keeps all five validators.
        ''' </summary>
        Protected WithEvents State As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        ''' <summary>
        ''' State has four validator fields: required, field value, record-level custom and plain
        ''' custom. With no max-length validator, the State block spans six fields instead of seven.
        ''' </summary>
        Protected WithEvents StateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents StateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents StateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents StateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents CountryLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Country goes back to the text-box pattern straight after State, with seven fields again.
        ''' </summary>
        Protected WithEvents Country As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents CountryRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents CountryTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents CountryFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents CountryRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents CountryCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents ZipLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents Zip As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents ZipRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents ZipTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents ZipFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents ZipRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents ZipCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' OfficePhone, PhoneExt, HomePhone and CellPhone are four separate text-box blocks. The
        ''' extension is its own input with its own five validators, not part of the office phone
        ''' field.
        ''' </summary>
        Protected WithEvents OfficePhoneLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents OfficePhone As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents OfficePhoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents OfficePhoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents OfficePhoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents OfficePhoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents OfficePhoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents PhoneExtLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents PhoneExt As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents PhoneExtRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents PhoneExtTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents PhoneExtFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents PhoneExtRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents PhoneExtCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents HomePhoneLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents HomePhone As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents HomePhoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents HomePhoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents HomePhoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents HomePhoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents HomePhoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents CellPhoneLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents CellPhone As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents CellPhoneRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents CellPhoneTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents CellPhoneFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents CellPhoneRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents CellPhoneCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents EMailLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EMail As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents EMailRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EMailTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EMailFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents EMailRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EMailCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' The emergency run has four inputs: EmergencyContactName, EmergencyPhone1,
        ''' EmergencyPhone2 and EmergencyNote. The two phone blocks differ only in the trailing
        ''' digit. EmergencyPhone1CustomValidator and EmergencyPhone2CustomValidator, for example,
        ''' differ by that one character.
        ''' </summary>
        Protected WithEvents EmergencyContactNameLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmergencyContactName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents EmergencyContactNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EmergencyContactNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EmergencyContactNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents EmergencyContactNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EmergencyContactNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents EmergencyPhone1Label As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmergencyPhone1 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents EmergencyPhone1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EmergencyPhone1TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EmergencyPhone1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents EmergencyPhone1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EmergencyPhone1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents EmergencyPhone2Label As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmergencyPhone2 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents EmergencyPhone2RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EmergencyPhone2TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EmergencyPhone2FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents EmergencyPhone2RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EmergencyPhone2CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents EmergencyNoteLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmergencyNote As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents EmergencyNoteRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents EmergencyNoteTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents EmergencyNoteFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents EmergencyNoteRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents EmergencyNoteCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' MedicalInformation and OtherInformation are the last two inputs on the form.
        ''' OtherInformationCustomValidator is the last of the 159 validator fields before the
        ''' record control and the sub-tables are declared.
        ''' </summary>
        Protected WithEvents MedicalInformationLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents MedicalInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents MedicalInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents MedicalInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents MedicalInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents MedicalInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents MedicalInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WithEvents OtherInformationLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents OtherInformation As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WithEvents OtherInformationRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WithEvents OtherInformationTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WithEvents OtherInformationFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WithEvents OtherInformationRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WithEvents OtherInformationCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' The type is written out in full on purpose. Inside this class, a bare AddEmployeePage
        ''' would resolve to the page class itself, not to the AddEmployeePage container under
        ''' GalveTor.UI.Controls. Shortening the name would bind to the wrong type or fail to
        ''' compile.
        ''' </summary>
        Protected WithEvents EmployeeRecordControl As GalveTor.UI.Controls.AddEmployeePage.EmployeeRecordControl
        ''' <summary>
        ''' Three sub-tables follow: position, education and experience. The position block has 16
        ''' fields. The other two blocks have 15 each, because each replaces one sortable header
        ''' pair with a single Literal.
        ''' </summary>
        Protected WithEvents EmployeePositionTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected WithEvents EmployeePositionTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each sub-table repeats one layout: icon, title, a paging control with its item count
        ''' label, add and delete buttons, sortable column headers, and a record repeater inside its
        ''' table control. The position, education and experience tables all follow it.
        ''' </summary>
        Protected WithEvents EmployeePositionTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        ''' <summary>
        ''' The name TotalItems belongs to the PagingControl itself. The item-count text sits in the
        ''' separate field with the Label suffix, which is a Label rather than a Literal.
        ''' </summary>
        Protected WithEvents EmployeePositionTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' Each sub-table has an Add and a Delete ThemeButton, which makes six sub-table buttons in
        ''' all. They use the same type as SaveButton and CancelButton.
        ''' </summary>
        Protected WithEvents EmployeePositionAddButton As ThemeButton
        Protected WithEvents EmployeePositionDeleteButton As ThemeButton
        ''' <summary>
        ''' All three sub-tables declare their column headers on this one page, so field names must
        ''' be unique across them. The numeric suffixes do that job. For example, Date1Label is the
        ''' education column and Date1Label1 is the experience column. Each sortable header is a
        ''' FieldSortControl paired with a LinkButton of the same name plus "Button".
        ''' </summary>
        Protected WithEvents PositionIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        ''' <summary>
        ''' All four position headers are sortable: PositionID, StartDate, EndDate and Note. This
        ''' table therefore has four FieldSortControl and LinkButton pairs, one more than each of
        ''' the other two tables.
        ''' </summary>
        Protected WithEvents PositionIDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' StartDateLabel has no digit suffix, while EndDateLabel1 in the same table has one. The
        ''' suffixes do not follow a fixed pattern, so copy the full name rather than predict it.
        ''' </summary>
        Protected WithEvents StartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents StartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WithEvents EndDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents EndDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' This sort header is the last column of the position table. Its name differs by one
        ''' letter from NotesLabel, the Literal for the form's Notes input.
        ''' </summary>
        Protected WithEvents NoteLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents NoteLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The trailing 0 is part of the repeater's ID, and the repeater in each sub-table ends in
        ''' 0 as well. The repeater is declared just before the table control that holds it.
        ''' </summary>
        Protected WithEvents EmployeePositionTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The table control type is fully qualified for the same reason as the record control
        ''' above. A bare AddEmployeePage would resolve to this page class.
        ''' </summary>
        Protected WithEvents EmployeePositionTableControl As GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControl
        ''' <summary>
        ''' The education block repeats the position layout under the Education stem. Its sortable
        ''' headers are Date1Label, Date2Label1 and EducationLabel1.
        ''' </summary>
        Protected WithEvents EmployeeEducationTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected WithEvents EmployeeEducationTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmployeeEducationTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected WithEvents EmployeeEducationTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected WithEvents EmployeeEducationAddButton As ThemeButton
        Protected WithEvents EmployeeEducationDeleteButton As ThemeButton
        ''' <summary>
        ''' The digit does not identify the table. Date1Label belongs to education and Date1Label1
        ''' to experience. Date2Label1 belongs to education and Date2Label3 to experience.
        ''' </summary>
        Protected WithEvents Date1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents Date1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WithEvents Date2Label1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents Date2Label1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' EducationLabel1 is the third sortable column. With ExplanationLabel after it, the
        ''' education header row has four columns, of which three can be sorted.
        ''' </summary>
        Protected WithEvents EducationLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents EducationLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The explanation column header is a plain Literal, not a FieldSortControl, so this column
        ''' has no sort link.
        ''' </summary>
        Protected WithEvents ExplanationLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WithEvents EmployeeEducationTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' This is the third fully qualified table control type. It lives under
        ''' GalveTor.UI.Controls.AddEmployeePage with the other two.
        ''' </summary>
        Protected WithEvents EmployeeEducationTableControl As GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControl
        ''' <summary>
        ''' These field names use the spelling "Experiance" and must match the control IDs exactly.
        ''' Changing the spelling here without changing the markup would leave these fields unbound.
        ''' </summary>
        Protected WithEvents EmployeeExperianceTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected WithEvents EmployeeExperianceTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The paging control, its label and the two buttons below all use the Experiance spelling.
        ''' The whole block keeps it, down to the table control.
        ''' </summary>
        Protected WithEvents EmployeeExperianceTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected WithEvents EmployeeExperianceTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected WithEvents EmployeeExperianceAddButton As ThemeButton
        Protected WithEvents EmployeeExperianceDeleteButton As ThemeButton
        ''' <summary>
        ''' Date1Label1 and Date2Label3 are the experience table's date headers. Their counterparts
        ''' in the education table are Date1Label and Date2Label1.
        ''' </summary>
        Protected WithEvents Date1Label1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents Date1Label1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WithEvents Date2Label3 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents Date2Label3Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' ExperianceLabel1 is the only sortable header whose stem repeats the block's spelling.
        ''' The two date headers use the shared Date stem.
        ''' </summary>
        Protected WithEvents ExperianceLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WithEvents ExperianceLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' As in the education table, the explanation header here is a Literal and cannot be
        ''' sorted.
        ''' </summary>
        Protected WithEvents ExplanationLabel1 As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' As in the other two tables, the repeater is declared before its table control and its
        ''' name ends in 0.
        ''' </summary>
        Protected WithEvents EmployeeExperianceTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The type name also uses the Experiance spelling, so the class under
        ''' GalveTor.UI.Controls.AddEmployeePage has that spelling too. Correcting the spelling here
        ''' alone would name a type that does not exist and would not compile.
        ''' </summary>
        Protected WithEvents EmployeeExperianceTableControl As GalveTor.UI.Controls.AddEmployeePage.EmployeeExperianceTableControl
        ''' <summary>
        ''' No method in this class has a Handles clause. Declaring SaveButton WithEvents does not
        ''' by itself attach any click handler to it.
        ''' </summary>
        Protected WithEvents SaveButton As ThemeButton
        ''' <summary>
        ''' CancelButton is also a ThemeButton, and the same holds for it: nothing in this class
        ''' responds to its events.
        ''' </summary>
        Protected WithEvents CancelButton As ThemeButton
        ''' <summary>
        ''' PageFooter is typed as Footer, which resolves through the GalveTor.UI or
        ''' GalveTor.UI.Controls imports. Like the other fields, it only holds the reference to the
        ''' control built from markup.
        ''' </summary>
        Protected WithEvents PageFooter As Footer
        ''' <summary>
        ''' Validation messages from the validator sets above are listed here in one place. If a new
        ''' validator's messages should appear in this summary, its settings must match the other
        ''' validators on the page.
        ''' </summary>
        Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        ''' <summary>
        ''' ASP.NET allows only one visible server-side form on a page. Every input and button
        ''' declared above posts its value back through this one form.
        ''' </summary>
        Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm
        ''' <summary>
        ''' The body element is typed as HtmlGenericControl because System.Web has no dedicated
        ''' class for it. Through this field, code can set attributes on the body tag.
        ''' </summary>
        Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    ''' <summary>
    ''' Context.Profile is typed as ProfileBase, and Option Strict On forbids the implicit
    ''' narrowing, so the cast has to be explicit. CType passes Nothing through unchanged, so
    ''' callers get Nothing whenever Context.Profile is Nothing. A profile object of any type other
    ''' than DefaultProfile throws InvalidCastException.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' Context is the HttpContext of the current request. Each Get reads and casts
            ' Context.Profile again, so no profile value is held on the page between calls or
            ' across requests.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' This casts to the class built from Global.asax, so it compiles only when the site has a
    ''' Global.asax compiled into the ASP namespace. The brackets just escape the namespace name.
    ''' CType throws InvalidCastException if the running application instance is some other type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As [ASP].global_asax
        Get
            ' ASP.NET reuses HttpApplication instances across requests. Any state set on the
            ' returned object stays on that instance and can be seen by later requests that the
            ' same instance serves.
            Return CType(Context.ApplicationInstance, [ASP].global_asax)
        End Get
    End Property

End Class

End Namespace
