#Region "Imports statements"

' You may need to import additional namespaces for code in this file
Imports System
Imports System.ComponentModel
Imports System.Web.UI

Imports BaseClasses.Web.UI.WebControls

Imports ZenvoVo.Business
Imports ZenvoVo.UI
#End Region

Namespace UI.Controls.AddApplicantPage

#Region "Class ApplicantRecordControl"

''' <summary>
''' Controls which represent fields in the Applicant table should subclass this control.
''' </summary>
<ToolboxData("<{0}:ApplicantRecordControl runat=server></{0}:ApplicantRecordControl>"), PersistChildren(True), Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantRecordControl
	Inherits BaseApplicationRecordControl

	''' <summary>
	''' The constructor runs before this control is added to a page or parent, so Page is still
	''' Nothing here and child controls declared in markup have not been added yet; anything wired
	''' up from this point must not read the lookup properties below, because they would find
	''' nothing.
	''' </summary>
	Public Sub New()
		' The constructor calls this once per instance, so each handler added inside is attached
		' once; calling the public method again from elsewhere would attach every AddHandler
		' target a second time and make it fire twice per event.
		AddSpecialEventHookUps()
	End Sub

#Region "Exposed Hookup Events"

	''' <summary>
	''' The method is empty, so construction currently attaches no handlers. It is not Overridable,
	''' so the call in the constructor always binds to this version; a subclass method with the same
	''' name would hide it rather than be called from the constructor.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
		' This sub is designed to allow you to add any event handlers that wire together
		' event handlers and/or event throwers that were specified as "addhandler" in the 
		' page designer.
	End Sub

#End Region

    ''' <summary>
    ''' Every property in this class follows one pattern: it searches recursively below this control
    ''' for a child with a fixed ID string and casts the result to the expected type. Nothing is
    ''' cached, so each read repeats the search; keep the result in a local variable when a method
    ''' uses it several times.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the search yields Nothing, CType passes Nothing through, so callers must check
            ' for it. If a control with this ID exists but is of an incompatible type, the cast
            ' throws InvalidCastException instead of returning Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The dialog title is exposed as a Literal, the same type used for the per-field captions
    ''' below, so its text is set through the Literal rather than a Label.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID string here must match the control's ID in the markup; renaming one side
            ' without the other makes this property return Nothing instead of raising an error
            ' where the rename happened.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Date1 begins the first field group: a text box followed by validators whose IDs start with
    ''' the same name. This group and BirthDate are the only ones that also carry an FvDsHyperLink.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The result is typed as FieldValueTextBox; if the markup control were switched to a
            ' drop-down, this cast would throw, as the State and other drop-down properties below
            ' show with their own type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Each validator is a separate control with its own ID, reached by its own search rather than
    ''' through the text box, so changing or disabling one validator leaves the other four for this
    ''' field in force.
    ''' </summary>
    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Like every validator lookup here, the ID is the field name plus a fixed suffix;
            ' keeping that pattern when adding a field makes its validators easy to locate.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Max-length validator properties exist only for text-box fields in this class; the drop-down
    ''' fields and both file upload fields have no such property.
    ''' </summary>
    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Returns Nothing if no control with this exact ID exists below this one, for example
            ' after the validator is removed from the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator is present for every input field in this class, including the drop-downs
    ''' and uploads, unlike the max-length validator.
    ''' </summary>
    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' Two distinct custom validator kinds are exposed per field, this RecordControlCustomValidator
    ''' and a plain CustomValidator below; they are separate controls and each must be adjusted on
    ''' its own.
    ''' </summary>
    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This is the plain CustomValidator for Date1; it is found independently of the
    ''' RecordControlCustomValidator above even though their IDs share the Date1 prefix.
    ''' </summary>
    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' FvDsHyperLink is written without namespace qualification, unlike the other types, so it
    ''' resolves through the imported namespaces; the same type is used again for BirthDate.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            ' The cast targets the unqualified FvDsHyperLink type, so moving or renaming that type
            ' breaks this line at compile time rather than at run time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Label, Label1 to Label5 and similar controls are Label controls, whereas the field captions
    ''' are Literal; they carry no field prefix, so no validator group is tied to them.
    ''' </summary>
    Public ReadOnly Property Label() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' EMailLabel is the caption Literal for the EMail group that follows; its ID follows the
    ''' field-name-plus-Label pattern, which the password caption does not.
    ''' </summary>
    Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' EMail is a plain FieldValueTextBox; nothing in this class checks the address format, so any
    ''' such rule lives in the validators exposed below.
    ''' </summary>
    Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Like the other required-field validators here, this is looked up by ID only; whether it is
    ''' enabled is decided by its own settings, not by this property.
    ''' </summary>
    Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The EMail max-length validator; it is found by its own ID, separately from the text box it
    ''' belongs to.
    ''' </summary>
    Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' EMail FieldValueValidator lookup; returns Nothing when the markup lacks a control with this
    ''' ID.
    ''' </summary>
    Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for EMail, separate from the plain CustomValidator exposed
    ''' next.
    ''' </summary>
    Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The plain CustomValidator for EMail; the cast throws if a control with this ID is of another
    ''' type.
    ''' </summary>
    Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The caption for Password is looked up under the ID Password1Label, not PasswordLabel, so
    ''' code that builds caption IDs as field name plus Label will not find it.
    ''' </summary>
    Public ReadOnly Property Password1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Password1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Password has the same type as the plain text fields, so this class gives the password value
    ''' no separate handling.
    ''' </summary>
    Public ReadOnly Property Password() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The ID here is Password while its caption uses Password1Label; the two names must
            ' each match their own markup controls.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Password"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The Password validators use the prefix Password, matching the text box ID rather than the
    ''' caption ID.
    ''' </summary>
    Public ReadOnly Property PasswordRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Password max-length validator, found independently of the text box.
    ''' </summary>
    Public ReadOnly Property PasswordTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Password.
    ''' </summary>
    Public ReadOnly Property PasswordFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Password.
    ''' </summary>
    Public ReadOnly Property PasswordRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Password.
    ''' </summary>
    Public ReadOnly Property PasswordCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label1 is a Label with no field prefix, so no validators are grouped with it.
    ''' </summary>
    Public ReadOnly Property Label1() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label1"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' FullNameLabel is the caption Literal for the FullName group.
    ''' </summary>
    Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' FullName text box; its validators below follow the FullName prefix.
    ''' </summary>
    Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for FullName.
    ''' </summary>
    Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FullName max-length validator.
    ''' </summary>
    Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for FullName.
    ''' </summary>
    Public ReadOnly Property FullNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for FullName.
    ''' </summary>
    Public ReadOnly Property FullNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for FullName.
    ''' </summary>
    Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' HomePhoneLabel is the caption for the HomePhone group; HomePhone and CellPhone are separate
    ''' groups with parallel validator sets.
    ''' </summary>
    Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' HomePhone is a text box; this class applies no phone format, so any format rule comes from
    ''' the validators below.
    ''' </summary>
    Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for HomePhone.
    ''' </summary>
    Public ReadOnly Property HomePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' HomePhone max-length validator.
    ''' </summary>
    Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for HomePhone.
    ''' </summary>
    Public ReadOnly Property HomePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for HomePhone.
    ''' </summary>
    Public ReadOnly Property HomePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for HomePhone.
    ''' </summary>
    Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CellPhoneLabel is the caption for the CellPhone group.
    ''' </summary>
    Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' CellPhone text box, independent of HomePhone; the two properties search for different IDs
    ''' and never return the same control.
    ''' </summary>
    Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' CellPhone max-length validator.
    ''' </summary>
    Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' StreetLabel begins the address block of Street, Apartment, City, State, Country and Zip,
    ''' each with its own caption and validator set.
    ''' </summary>
    Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Street text box.
    ''' </summary>
    Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Street.
    ''' </summary>
    Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Street max-length validator.
    ''' </summary>
    Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Street.
    ''' </summary>
    Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Street.
    ''' </summary>
    Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Street.
    ''' </summary>
    Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' ApartmentLabel is the caption for the Apartment group.
    ''' </summary>
    Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Apartment text box; it has a required-field validator like every other field, and that
    ''' validator's own settings decide whether the field may be left empty.
    ''' </summary>
    Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Apartment max-length validator.
    ''' </summary>
    Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CityLabel is the caption for the City group.
    ''' </summary>
    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' City text box.
    ''' </summary>
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for City.
    ''' </summary>
    Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' City max-length validator.
    ''' </summary>
    Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for City.
    ''' </summary>
    Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for City.
    ''' </summary>
    Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for City.
    ''' </summary>
    Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' StateLabel is the caption for State, the first drop-down field in this class.
    ''' </summary>
    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' State is a FieldValueDropDown, not a text box, so it has no max-length validator; code that
    ''' reads its value must use the drop-down's members.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The cast targets FieldValueDropDown; if the markup control were changed to a text
            ' box, this line would throw InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for State; for a drop-down this is the only presence check exposed
    ''' here.
    ''' </summary>
    Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for State.
    ''' </summary>
    Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for State.
    ''' </summary>
    Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for State.
    ''' </summary>
    Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CountryLabel is the caption for Country.
    ''' </summary>
    Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Country is a text box even though State is a drop-down, so the two are typed differently and
    ''' need different handling in code.
    ''' </summary>
    Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Country.
    ''' </summary>
    Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Country max-length validator; this one exists because Country is a text box.
    ''' </summary>
    Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Country.
    ''' </summary>
    Public ReadOnly Property CountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Country.
    ''' </summary>
    Public ReadOnly Property CountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Country.
    ''' </summary>
    Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' ZipLabel is the caption for Zip.
    ''' </summary>
    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Zip text box.
    ''' </summary>
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Zip.
    ''' </summary>
    Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Zip max-length validator.
    ''' </summary>
    Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Zip.
    ''' </summary>
    Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Zip.
    ''' </summary>
    Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Zip.
    ''' </summary>
    Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label4 is an unprefixed Label with no validator group.
    ''' </summary>
    Public ReadOnly Property Label4() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label4"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Label5 is an unprefixed Label with no validator group.
    ''' </summary>
    Public ReadOnly Property Label5() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label5"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Photo is a FieldValueImage with no validators of its own; the upload control and its
    ''' validators are exposed separately under FileUpload1.
    ''' </summary>
    Public ReadOnly Property Photo() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            ' The cast targets FieldValueImage, so this property cannot be used to reach an upload
            ' control even if the two sit next to each other in the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Photo"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    ''' <summary>
    ''' FileUpload1 is one of two upload controls; the other uses the ID FileUpload, and each has
    ''' its own validator set, so the two IDs must not be swapped.
    ''' </summary>
    Public ReadOnly Property FileUpload1() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            ' Upload fields have no max-length validator here; their checks come from the
            ' required, field-value and custom validators below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1"), BaseClasses.Web.UI.WebControls.FieldValueFileUpload)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for FileUpload1.
    ''' </summary>
    Public ReadOnly Property FileUpload1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for FileUpload1.
    ''' </summary>
    Public ReadOnly Property FileUpload1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for FileUpload1.
    ''' </summary>
    Public ReadOnly Property FileUpload1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for FileUpload1.
    ''' </summary>
    Public ReadOnly Property FileUpload1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' BirthDateLabel is the caption for BirthDate, which mirrors the Date1 group, including its
    ''' FvDsHyperLink.
    ''' </summary>
    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' BirthDate is a text box, so the typed value is read as text; any date checks come from its
    ''' validators.
    ''' </summary>
    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for BirthDate.
    ''' </summary>
    Public ReadOnly Property BirthDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' BirthDate max-length validator.
    ''' </summary>
    Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for BirthDate.
    ''' </summary>
    Public ReadOnly Property BirthDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for BirthDate.
    ''' </summary>
    Public ReadOnly Property BirthDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for BirthDate.
    ''' </summary>
    Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Second FvDsHyperLink in this class, looked up under an ID with the BirthDate prefix; it is a
    ''' separate control from the one for Date1.
    ''' </summary>
    Public ReadOnly Property BirthDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' MaritalStatusLabel is the caption for the MaritalStatus drop-down.
    ''' </summary>
    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' MaritalStatus is a drop-down, so it has no max-length validator.
    ''' </summary>
    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for MaritalStatus.
    ''' </summary>
    Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for MaritalStatus.
    ''' </summary>
    Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for MaritalStatus.
    ''' </summary>
    Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for MaritalStatus.
    ''' </summary>
    Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' GenderLabel is the caption for the Gender drop-down.
    ''' </summary>
    Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Gender is a FieldValueDropDown with the same four validator kinds as the other drop-downs.
    ''' </summary>
    Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Gender.
    ''' </summary>
    Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Gender.
    ''' </summary>
    Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Gender.
    ''' </summary>
    Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Gender.
    ''' </summary>
    Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' OtherInformationLabel is the caption for OtherInformation.
    ''' </summary>
    Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' OtherInformation text box; its length limit, if any, is enforced by the max-length validator
    ''' below, not here.
    ''' </summary>
    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for OtherInformation.
    ''' </summary>
    Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' OtherInformation max-length validator.
    ''' </summary>
    Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for OtherInformation.
    ''' </summary>
    Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for OtherInformation.
    ''' </summary>
    Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for OtherInformation.
    ''' </summary>
    Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label2 is an unprefixed Label with no validator group.
    ''' </summary>
    Public ReadOnly Property Label2() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label2"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' ObjectiveLabel is the caption for Objective.
    ''' </summary>
    Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Objective text box.
    ''' </summary>
    Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Objective.
    ''' </summary>
    Public ReadOnly Property ObjectiveRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Objective max-length validator.
    ''' </summary>
    Public ReadOnly Property ObjectiveTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Objective.
    ''' </summary>
    Public ReadOnly Property ObjectiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Objective.
    ''' </summary>
    Public ReadOnly Property ObjectiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Objective.
    ''' </summary>
    Public ReadOnly Property ObjectiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' ReferenceLabel is the caption for Reference.
    ''' </summary>
    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Reference text box.
    ''' </summary>
    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Reference.
    ''' </summary>
    Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Reference max-length validator.
    ''' </summary>
    Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for Reference.
    ''' </summary>
    Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Reference.
    ''' </summary>
    Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for Reference.
    ''' </summary>
    Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCodeLabel is the caption for the RecruiterCode drop-down.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCode is a drop-down and, like JobCode, is paired with an FvLlsHyperLink rather than
    ''' the FvDsHyperLink used by the date fields.
    ''' </summary>
    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for RecruiterCode.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for RecruiterCode.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for RecruiterCode.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for RecruiterCode.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' FvLlsHyperLink is written without namespace qualification and resolves through the imported
    ''' namespaces, like FvDsHyperLink.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' The cast to FvLlsHyperLink throws if a control with this ID has another type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' JobCodeLabel is the caption for the JobCode drop-down.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' JobCode drop-down, with the same validator kinds and hyperlink pairing as RecruiterCode.
    ''' </summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for JobCode.
    ''' </summary>
    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for JobCode.
    ''' </summary>
    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for JobCode.
    ''' </summary>
    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for JobCode.
    ''' </summary>
    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Second FvLlsHyperLink, separate from the RecruiterCode one and found under its own ID.
    ''' </summary>
    Public ReadOnly Property JobCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Label3 is an unprefixed Label with no validator group.
    ''' </summary>
    Public ReadOnly Property Label3() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label3"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' FileUpload is a second upload control, distinct from FileUpload1; the names differ only by
    ''' the trailing digit, so a typo here would quietly bind to the wrong control.
    ''' </summary>
    Public ReadOnly Property FileUpload() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload"), BaseClasses.Web.UI.WebControls.FieldValueFileUpload)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for FileUpload, not for FileUpload1.
    ''' </summary>
    Public ReadOnly Property FileUploadRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator for FileUpload.
    ''' </summary>
    Public ReadOnly Property FileUploadFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for FileUpload.
    ''' </summary>
    Public ReadOnly Property FileUploadRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Plain CustomValidator for FileUpload, the last lookup in this class.
    ''' </summary>
    Public ReadOnly Property FileUploadCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

	' NOTE: 
	' If you modify the value of a control's ID, make sure you preserve the uniqueness of the control ID. 
	' A good convention is to append "Copy1", "Copy2", etc for value of the ID property. 

    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ApplicantRecord
        ' The inherited GetRecordData gets the readWrite flag unchanged; this method only narrows
        ' its result to ApplicantRecord.
        Dim baseRecord As BaseClasses.IRecord = GetRecordData(readWrite)
        ' A missing record returns Nothing to the caller straight away, without attempting the
        ' cast.
        If baseRecord Is Nothing Then
            Return Nothing
        End If
        ' If the base returns a record that is not an ApplicantRecord, this cast throws
        ' InvalidCastException instead of returning Nothing.
        Return CType(baseRecord, ApplicantRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page only for callers that hold this class's type; code that
    ''' holds the control through a base type still gets the base property and its untyped page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Before the control joins a page this returns Nothing; on a page that does not derive
            ' from BasePage, the cast throws InvalidCastException.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

#End Region

End Namespace
