#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports System.ComponentModel
Imports GalveTor.Business

#End Region

Namespace UI.Controls.ShowEmployeePage

''' <summary>
''' This shows one employee's record through child controls that are reached only by the ID lookups
''' in the getters below. PersistChildren(True) keeps markup nested inside the tag as child
''' controls, and those lookups search for them there.
''' </summary>
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True)> _
<ToolboxData("<{0}:EmployeeRecordControl runat=server></{0}:EmployeeRecordControl>")> _
Public Class EmployeeRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' This runs during construction, before the control is in the page's control tree.
        ''' Anything hooked up from here cannot yet rely on Page or on the child getters below.
        ''' </summary>
        Public Sub New()
            ' Calling the hook-up method from the constructor attaches whatever it registers once
            ' per new instance, ahead of the Init and Load events that ASP.NET raises later on
            ' this control.
            Me.AddSpecialEventHookUps()
        End Sub


#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Being Public, this can be called again after the constructor has run it, so anything
        ''' added here must tolerate running more than once.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#Region "Control Getters"

        ''' <summary>
        ''' Every getter repeats a recursive search from this control on each access and keeps no
        ''' result. Code that touches the same child many times should hold it in a local. The ID
        ''' string is the only link to the child, so it must change together with that child's ID.
        ''' </summary>
        Public ReadOnly Property EmployeeDialogIcon() As Image
            Get
                ' The string "EmployeeDialogIcon" is the only key to the child, so renaming the
                ' image in markup without changing it here makes this getter return Nothing.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmployeeDialogIcon"), Image)
            End Get
        End Property

        ''' <summary>
        ''' A FieldValueLiteral placed under this ID passes the Literal cast only if that type
        ''' derives from Literal. Any unrelated control type throws instead.
        ''' </summary>
        Public ReadOnly Property EmployeeDialogTitle() As Literal
            Get
                ' Because nothing is cached, a title control swapped into the tree after one read
                ' is the one returned on the next read.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmployeeDialogTitle"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each value getter is preceded by a separate Label getter. The two are distinct children,
        ''' so a missing or retyped label does not affect its value getter, and the reverse holds
        ''' too.
        ''' </summary>
        Public ReadOnly Property EmployeeNoLabel() As Literal
            Get
                ' Label and value IDs differ only by the Label suffix, so EmployeeNoLabel and
                ' EmployeeNo name two children. Dropping the suffix here would fetch the value
                ' control instead of the label.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmployeeNoLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' If the search yields Nothing, CType passes it through, so callers must check before use.
        ''' A child with this ID but a different type throws InvalidCastException instead.
        ''' </summary>
        Public ReadOnly Property EmployeeNo() As FieldValueLiteral
            Get
                ' Worked case: with no child named EmployeeNo in the markup, this returns Nothing,
                ' and reading any member of that result then raises NullReferenceException.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmployeeNo"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Label getters return plain Literal controls. Nothing in this class writes their text, so
        ''' what they show comes from markup or from other code.
        ''' </summary>
        Public ReadOnly Property FullNameLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FullNameLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' FullName is located here and then handed back as it is. No method in this class assigns
        ''' its value.
        ''' </summary>
        Public ReadOnly Property FullName() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FullName"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' HireStartDateLabel and HireStartDate are looked up separately, so either may exist in
        ''' the markup without the other.
        ''' </summary>
        Public ReadOnly Property HireStartDateLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HireStartDateLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' The start date and end date getters each answer for their own ID only, so a missing
        ''' start date child does not affect HireEndDate.
        ''' </summary>
        Public ReadOnly Property HireStartDate() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HireStartDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HireEndDateLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HireEndDateLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' A Nothing result here means no child with this ID was found, not that the end date is
        ''' empty. The getter cannot tell those two cases apart.
        ''' </summary>
        Public ReadOnly Property HireEndDate() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HireEndDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' This returns the control that shows the number, not the number itself. The record behind
        ''' the control is reached through GetRecord instead.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNo() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' If this ID were given to a text box, as Notes is, the cast to FieldValueLiteral would
        ''' throw InvalidCastException on access.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNo() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' HealthCareNoLabel follows the same label pattern and is matched on its own ID string.
        ''' </summary>
        Public ReadOnly Property HealthCareNoLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' The editable-looking fields in this class use FieldValueTextBox, but this one is a
        ''' FieldValueLiteral, so the markup must declare it as one for the cast to hold.
        ''' </summary>
        Public ReadOnly Property HealthCareNo() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HealthCareNo"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CurrentPositionIDLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CurrentPositionIDLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Although the name ends in ID, the child is a literal like its neighbours, and the getter
        ''' does no lookup of any related record.
        ''' </summary>
        Public ReadOnly Property CurrentPositionID() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CurrentPositionID"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' WageTypeLabel and WageType form another label-and-value pair, and each is found on its
        ''' own.
        ''' </summary>
        Public ReadOnly Property WageTypeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WageTypeLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Any value the wage type literal shows is set outside this class, because the getter only
        ''' locates the control.
        ''' </summary>
        Public ReadOnly Property WageType() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WageType"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' DepartmentCode is cast to FieldValueLiteral, so a child of another type under this ID
        ''' throws rather than returning Nothing.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCode"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' NotesLabel stays a Literal even though its value child is a text box, so for this pair
        ''' the label and value types differ.
        ''' </summary>
        Public ReadOnly Property NotesLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Notes is cast to a text box, not a literal like the fields above. A literal with this ID
        ''' therefore throws on access.
        ''' </summary>
        Public ReadOnly Property Notes() As FieldValueTextBox
            Get
                ' Worked case: a Notes child declared as a FieldValueLiteral throws
                ' InvalidCastException at this line when the property is read, not when the
                ' control tree is built.
                Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each of the five validators below is looked up under its own ID. Nothing in these
        ''' getters ties any of them to the Notes box, and each cast throws if the child found has
        ''' another validator type.
        ''' </summary>
        Public ReadOnly Property NotesRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' Code that turns this validator on or off must check for Nothing first, since the
                ' markup may leave the required-field validator out.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                ' The max-length validator has a different type from the required-field one, so
                ' swapping their IDs in markup makes both casts throw.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property NotesFieldValueValidator() As FieldValueValidator
            Get
                ' FieldValueValidator is fetched under its full ID. That ID starts with Notes but
                ' is a different string from the text box ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property NotesRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                ' RecordControlCustomValidator and the plain CustomValidator below are separate
                ' children with separate types and IDs.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property NotesCustomValidator() As CustomValidator
            Get
                ' CustomValidator closes the Notes group. Like the other four, it is found by its
                ' own ID and holds no reference to the text box in this getter.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' MaritalStatus, Gender, BloodType and BirthDate each return a literal control, and none
        ''' of these getters reads or checks the value shown.
        ''' </summary>
        Public ReadOnly Property MaritalStatus() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MaritalStatus"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property GenderLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GenderLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property Gender() As FieldValueLiteral
            Get
                ' Gender follows the same rule: a missing child gives Nothing, and a child of the
                ' wrong type throws.
                Return CType(MiscUtils.FindControlRecursively(Me, "Gender"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property BloodTypeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property BloodType() As FieldValueLiteral
            Get
                ' BloodType is a plain literal lookup with no handling of its own.
                Return CType(MiscUtils.FindControlRecursively(Me, "BloodType"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property BirthDateLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property BirthDate() As FieldValueLiteral
            Get
                ' BirthDate is a FieldValueLiteral rather than a date-typed control, and this
                ' getter does no formatting.
                Return CType(MiscUtils.FindControlRecursively(Me, "BirthDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HobbysLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HobbysLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property Hobbys() As FieldValueLiteral
            Get
                ' Hobbys is used exactly as the ID string, so changing the spelling on only one
                ' side breaks the lookup.
                Return CType(MiscUtils.FindControlRecursively(Me, "Hobbys"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StreetLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StreetLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Street, Apartment, City, State, Country and Zip are six independent lookups. A layout
        ''' that shows the address as one block still needs each ID present for its getter to return
        ''' a control.
        ''' </summary>
        Public ReadOnly Property Street() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Street"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ApartmentLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' If a layout leaves Apartment out, this getter returns Nothing while the other address
        ''' getters keep working.
        ''' </summary>
        Public ReadOnly Property Apartment() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Apartment"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CityLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property City() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "City"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StateLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' State returns the child whose ID is State. It is a plain getter and keeps no value of
        ''' its own.
        ''' </summary>
        Public ReadOnly Property State() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "State"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CountryLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CountryLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property Country() As FieldValueLiteral
            Get
                ' Country is looked up in the same way as the other address parts.
                Return CType(MiscUtils.FindControlRecursively(Me, "Country"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ZipLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ZipLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property Zip() As FieldValueLiteral
            Get
                ' Zip is cast to FieldValueLiteral like the others, and nothing here checks its
                ' format.
                Return CType(MiscUtils.FindControlRecursively(Me, "Zip"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' OfficePhone and PhoneExt are separate children, so either one can be present in the
        ''' markup without the other.
        ''' </summary>
        Public ReadOnly Property OfficePhone() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OfficePhone"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PhoneExtLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property PhoneExt() As FieldValueLiteral
            Get
                ' PhoneExt follows the label-and-value pattern and is matched on its own ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "PhoneExt"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HomePhoneLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property HomePhone() As FieldValueLiteral
            Get
                ' HomePhone and CellPhone are found independently, so one being missing does not
                ' affect the other.
                Return CType(MiscUtils.FindControlRecursively(Me, "HomePhone"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CellPhoneLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property CellPhone() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CellPhone"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EMailLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EMailLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property EMail() As FieldValueLiteral
            Get
                ' EMail returns a literal control, and the getter does not validate the address.
                Return CType(MiscUtils.FindControlRecursively(Me, "EMail"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EmergencyContactNameLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyContactNameLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property EmergencyContactName() As FieldValueLiteral
            Get
                ' The emergency contact name and its two phone fields are three separate lookups.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyContactName"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EmergencyPhone1Label() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyPhone1Label"), Literal)
            End Get
        End Property

        Public ReadOnly Property EmergencyPhone1() As FieldValueLiteral
            Get
                ' EmergencyPhone1 and EmergencyPhone2 differ only by the trailing digit, so each
                ' ID string must keep its own number for the right child to be found.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyPhone1"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EmergencyPhone2Label() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyPhone2Label"), Literal)
            End Get
        End Property

        Public ReadOnly Property EmergencyPhone2() As FieldValueLiteral
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyPhone2"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EmergencyNoteLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property EmergencyNote() As FieldValueTextBox
            Get
                ' EmergencyNote is a FieldValueTextBox like Notes, so a literal under this ID
                ' throws InvalidCastException on access.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNote"), FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This uses the same five-validator pattern as Notes, under the EmergencyNote prefix. Each
        ''' validator is found independently of the text box it sits beside.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' As with Notes, a Nothing result here only means the markup has no required-field
                ' validator under this ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property EmergencyNoteTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                ' The max-length validator found here is separate from the text box, and this
                ' getter does not read the length of the box.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property EmergencyNoteFieldValueValidator() As FieldValueValidator
            Get
                ' The field-value validator for EmergencyNote is reached only through this
                ' prefixed ID string.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property EmergencyNoteRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                ' The record-level custom validator is a different type from the plain
                ' CustomValidator that follows, so their IDs are not interchangeable.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property EmergencyNoteCustomValidator() As CustomValidator
            Get
                ' This getter closes the EmergencyNote group of five, each of which is cast to its
                ' own validator type.
                Return CType(MiscUtils.FindControlRecursively(Me, "EmergencyNoteCustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationLabel() As Literal
            Get
                ' MedicalInformationLabel is a plain Literal paired with a text box, just as
                ' NotesLabel is.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' MedicalInformation is a text box like Notes and EmergencyNote. A literal with this ID
        ''' throws on access.
        ''' </summary>
        Public ReadOnly Property MedicalInformation() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformation"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' The MedicalInformation validators mirror those for Notes and EmergencyNote, and
                ' each is found under its own prefixed ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationFieldValueValidator() As FieldValueValidator
            Get
                ' A FieldValueValidator missing from the markup gives Nothing here, while the
                ' other MedicalInformation validators are unaffected.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationCustomValidator() As CustomValidator
            Get
                ' This getter closes the MedicalInformation group, and the cast throws if the
                ' child under this ID is another validator type.
                Return CType(MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationLabel() As Literal
            Get
                ' OtherInformationLabel follows the same label pattern as the other text box
                ' fields.
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' OtherInformation is a text box with the same five-validator pattern as Notes. All six
        ''' children are looked up separately by their own IDs.
        ''' </summary>
        Public ReadOnly Property OtherInformation() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformation"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property OtherInformationRequiredFieldValidator() As RequiredFieldValidator
            Get
                ' The required-field validator for OtherInformation may be absent, so callers must
                ' check the result before using it.
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationFieldValueValidator() As FieldValueValidator
            Get
                ' The field-value validator is located only by its ID, and it keeps no reference
                ' to OtherInformation.
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationCustomValidator() As CustomValidator
            Get
                ' This is the last of the twenty-five getters that form the three five-validator
                ' groups. Its cast fails if the markup uses another type for this ID.
                Return CType(MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), CustomValidator)
            End Get
        End Property

#End Region

#Region "Main Load Table, Save View State and Render functions"

        ''' <summary>
        ''' Returns Nothing when GetRecordData yields no record, so callers must check before
        ''' reading fields. The readWrite flag is passed through unchanged. A held record of any
        ''' other IRecord type makes the cast throw InvalidCastException rather than return Nothing.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As EmployeeRecord

            ' GetRecordData is inherited. The readWrite flag goes to it unchanged, and this method
            ' adds only the Nothing check and the typed cast.
            Dim record As IRecord = Me.GetRecordData(readWrite)
            ' Returning early on Nothing means the cast below only ever sees a record that exists.
            If record Is Nothing Then
                Return Nothing
            End If
            ' A held EmployeeRecord comes back already typed, so callers can use EmployeeRecord
            ' members directly without a cast of their own.
            Return CType(record, EmployeeRecord)
        End Function

#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Overloads hides the base Page only by signature, so code that holds this control through
        ''' a base-class reference gets the untyped base property, not this one. MyBase.Page is
        ''' Nothing until the control is added to a page, and CType passes that Nothing through. A
        ''' page not derived from BasePage throws InvalidCastException.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BasePage
            Get
                ' Each read casts MyBase.Page again and stores nothing, so the typed page always
                ' reflects the page that the control belongs to at that moment.
                Return CType(MyBase.Page, BasePage)
            End Get
        End Property

#End Region

#End Region

    End Class

End Namespace
