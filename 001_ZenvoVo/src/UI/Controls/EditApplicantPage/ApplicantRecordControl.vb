#Region "Imports statements"

Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports ZenvoVo.UI
Imports ZenvoVo.Business
Imports BaseClasses.Utils
Imports BaseClasses.Data


#End Region

  
Namespace UI.Controls.EditApplicantPage

#Region "Class ApplicantRecordControl"

''' <summary>
'''  The ApplicantRecordControl control class.
''' </summary>
<ToolboxData("<{0}:ApplicantRecordControl runat=server></{0}:ApplicantRecordControl>")> _
<PersistChildren(True)> _
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantRecordControl
        Inherits BaseApplicationRecordControl

#Region "Constructor"

	''' <summary>
	''' Every instance attaches its own query hook, so each ApplicantRecordControl loads only the
	''' signed-in user's applicant row without the hosting page adding any filter.
	''' </summary>
	Public Sub New()
		' The handler has to be attached before the base class raises PreRunQuery. Doing it in the
		' constructor ensures that for every instance. Without this call the query runs with no
		' signed-in user filter.
		AddSpecialEventHookUps()
	End Sub

#End Region

#Region "Event Handlers"

	''' <summary>
	''' AddHandler does not check for an existing subscription. Calling this method a second time on
	''' the same instance makes Handle_PreRunQuery run twice per query and add the filter twice.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
		' AddressOf on an Overridable method calls the most derived override when the event fires.
		' A subclass that overrides Handle_PreRunQuery therefore replaces this signed-in user
		' restriction unless it calls MyBase.Handle_PreRunQuery.
		AddHandler MyBase.PreRunQuery, AddressOf Handle_PreRunQuery
	End Sub

	''' <summary>
	''' Restricts the query to the record of the signed-in user.
	''' </summary>
	Protected Overridable Sub Handle_PreRunQuery(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
		' The filter goes onto the reader the base class is about to run, which is why this work
		' sits in the PreRunQuery handler and not after the record is loaded.
		Dim dataReader As BaseClasses.Data.DataReader = GetDataReader()
		' The new filter is added to the reader's existing compound filter rather than replacing
		' it, so conditions already on the reader still apply alongside the signed-in user match.
		Dim dataFilter As BaseClasses.Data.CompoundFilter = dataReader.GetFilter()
		' The table is created from its assembly-qualified type name, and the column is found by
		' its unique name "Applicant_.ID". Both are plain strings, so renaming ApplicantTable,
		' moving it out of App_Code or renaming the column fails only at run time. The alias
		' "Applicant_" matches the prefix of that unique name. The event argument is never set to
		' cancel, so the query always runs, with this filter added.
		dataFilter.AddFilter(New BaseClasses.Data.SignedInUserFilter(BaseClasses.Data.BaseTable.CreateInstance("ZenvoVo.Business.ApplicantTable, App_Code").TableDefinition.ColumnList.GetByUniqueName("Applicant_.ID"), New BaseClasses.Data.IdentifierAliasInfo("Applicant_", Nothing), BaseClasses.Data.BaseFilter.ComparisonOperator.EqualsTo, False))
	End Sub

#End Region

#Region "Control Property Getters"

    ''' <summary>
    ''' Every getter in this region searches the control tree by ID on each access and caches
    ''' nothing, so a method that uses the same control several times should keep it in a local. The
    ''' ID string must equal the control's ID exactly, and a mismatch is not caught at compile time.
    ''' If the control found has a different type, CType throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If no control carries this ID and the search comes back with Nothing, CType passes
            ' Nothing through. The getter then returns Nothing, and the failure shows only later,
            ' as a NullReferenceException where a caller uses the result.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The dialog title is typed Literal, like the field captions such as EMailLabel, whereas Label
    ''' and Label1 to Label5 are typed Label. Code that needs one of these must use the getter of
    ''' the matching type.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The search is started from Me, the record control, so the ID is looked for from this
            ' control rather than from the page.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Each bound field comes with the same companions: the input control, then its required,
    ''' max-length, field-value, record-control custom and custom validators. Each is looked up by
    ''' the field name plus a fixed suffix. Keep that suffix naming when adding a field, because
    ''' these lookups depend on the exact strings.
    ''' </summary>
    Public ReadOnly Property ApplicantID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The filter that Handle_PreRunQuery adds takes no value from this text box. Its only
            ' arguments are the Applicant_.ID column, the alias, the EqualsTo operator and False.
            ' ApplicantID is one of 16 text-box fields here, and like the others it has all five
            ' validator companions.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Worked example of the suffix rule: the field name "ApplicantID" plus
    ''' "RequiredFieldValidator" gives "ApplicantIDRequiredFieldValidator", the ID searched for
    ''' below.
    ''' </summary>
    Public ReadOnly Property ApplicantIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' If a control with this ID exists but is not a RequiredFieldValidator of this type,
            ' the cast fails here. Only an ID that the search does not find can come back as
            ' Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Only text-box fields have a TextBoxMaxLengthValidator getter, and there are 16 of them, from
    ''' ApplicantID to Reference. The five drop-downs, the two file uploads and Photo have none, so
    ''' a loop over max-length validators must use that list of 16.
    ''' </summary>
    Public ReadOnly Property ApplicantIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' FieldValueValidator, RecordControlCustomValidator and CustomValidator are declared as three
    ''' different return types. A lookup must go through the getter whose type matches the validator
    ''' kind its ID names.
    ''' </summary>
    Public ReadOnly Property ApplicantIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' This ID differs from ApplicantIDCustomValidator only by "RecordControl" in the middle. The
    ''' two getters declare different return types, so they are not interchangeable even though
    ''' their strings look alike.
    ''' </summary>
    Public ReadOnly Property ApplicantIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth companion for ApplicantID. Drop-down and file-upload fields stop at four,
    ''' lacking only the max-length validator, so code that walks companions by suffix must allow
    ''' for the missing one.
    ''' </summary>
    Public ReadOnly Property ApplicantIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The return type is written out in full as
            ' BaseClasses.Web.UI.WebControls.CustomValidator. That keeps it apart from any other
            ' CustomValidator type with the same short name.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Date1 has no caption getter such as Date1Label, and neither do ApplicantID, Photo,
    ''' FileUpload1 or FileUpload. Code that derives caption IDs from field names must skip these
    ''' five fields.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' "Date1" is searched for exactly as written. The 1 is part of the ID and not an index
            ' into a list.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Date1 and BirthDate are the only two text-box fields that also have an FvDsHyperLink getter.
    ''' Apart from that link, their companion sets match the other text-box fields.
    ''' </summary>
    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The digit belongs to the field name, so suffixes go after it. "Date1" plus
    ''' "TextBoxMaxLengthValidator" gives "Date1TextBoxMaxLengthValidator", not
    ''' "DateTextBoxMaxLengthValidator1".
    ''' </summary>
    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Date1FieldValueValidator and BirthDateFieldValueValidator are found under different
            ' IDs, so they are separate controls. Setting properties on one leaves the other as it
            ' was.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This getter returns whatever control the search found, so the cast is the only check
            ' that the ID names a RecordControlCustomValidator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The link is found by the field name plus "FvDsHyperLink", following the same naming rule as
    ''' the validators. BirthDateFvDsHyperLink follows it too.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            ' FvDsHyperLink is an unqualified type name, resolved through the file's Imports or
            ' its enclosing namespace. The other getters instead name fully qualified BaseClasses
            ' types.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Label and Label1 through Label5 have generic IDs, and the number in each name is the only
    ''' thing telling them apart. Check which control carries the ID before reusing one.
    ''' </summary>
    Public ReadOnly Property Label() As BaseClasses.Web.UI.WebControls.Label
        Get
            ' The plain ID "Label" carries no field name, so the suffix rules used for captions
            ' and validators say nothing about which field this control belongs to.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' EMailLabel is the caption for EMail and is typed Literal. The "Label" ending of its ID does
    ''' not make it a Label control.
    ''' </summary>
    Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption IDs follow their own suffix rule. "EMail" plus "Label" gives "EMailLabel",
            ' the same pattern used from PasswordLabel through JobCodeLabel.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Renaming this property does not change the string it searches for. The string alone ties the
    ''' getter to its control, so a change to the control's ID must be made in the string.
    ''' </summary>
    Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The text box is found by the bare field name "EMail", the same string that prefixes
            ' its caption and its five validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' A missing validator is noticed only on use. If the search returns Nothing for an
            ' absent EMailRequiredFieldValidator, then EMailRequiredFieldValidator.Enabled = False
            ' throws NullReferenceException at that property access, not inside this getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Whatever length limit applies is held by the validator control itself. This getter
            ' only locates it and sets nothing on it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-control custom validator and the custom validator for EMail are separate
            ' objects with separate declared types. Enabling or disabling one leaves the other as
            ' it was.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' EMailCustomValidator and EMailRecordControlCustomValidator are looked up separately
            ' under their own IDs. This lookup never combines the two.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' PasswordLabel is a Literal caption like EMailLabel. The Password field itself is a
    ''' FieldValueTextBox with the full text-box set of five validators.
    ''' </summary>
    Public ReadOnly Property PasswordLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Nothing in this class reads or changes the value of Password. The getter only finds the text
    ''' box and casts it.
    ''' </summary>
    Public ReadOnly Property Password() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Password"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property PasswordRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Worked example for this field: "Password" plus "RequiredFieldValidator" gives
            ' "PasswordRequiredFieldValidator". Changing the field's ID therefore means changing
            ' the strings of all five companions and the caption with it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PasswordTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property PasswordFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PasswordRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Password, like each text-box field here, has two custom validators with different
            ' declared types. A lookup meant for PasswordCustomValidator must not go through the
            ' RecordControlCustomValidator getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PasswordCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label1 and FullNameLabel are different controls with different declared types, Label and
    ''' Literal, even though both carry "Label" in their IDs.
    ''' </summary>
    Public ReadOnly Property Label1() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label1"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Caption for FullName, typed Literal. Its ID is the field name plus "Label".
    ''' </summary>
    Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' FullName is a FieldValueTextBox, so its five companions include both a required validator
    ''' and a max-length validator.
    ''' </summary>
    Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This max-length validator is found by "FullName" plus "TextBoxMaxLengthValidator". A
            ' new text field gets one under the same pattern, while a new drop-down does not.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The FullName group ends with FullNameCustomValidator. The next getter starts the
            ' HomePhone group with its caption, the order used by most fields from EMail on.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' HomePhone and CellPhone have identical getter sets whose ID strings differ only in the
    ''' prefix, such as HomePhoneCustomValidator and CellPhoneCustomValidator. A slip in one prefix
    ''' finds the other field's control of the same type without error.
    ''' </summary>
    Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' HomePhone is typed FieldValueTextBox. If its control became another kind, this cast and the
    ''' max-length getter below would both have to change.
    ''' </summary>
    Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property HomePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns the validator for HomePhone alone. CellPhone's limit sits in
            ' CellPhoneTextBoxMaxLengthValidator, a separate control found under its own ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CellPhone's group repeats HomePhone's layout of seven getters: caption, text box and five
    ''' validators.
    ''' </summary>
    Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' As with HomePhone, the cast fixes CellPhone as a FieldValueTextBox. A control under this ID
    ''' that is not one fails the cast on first access.
    ''' </summary>
    Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CellPhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' "CellPhone" plus "RecordControlCustomValidator" gives
            ' "CellPhoneRecordControlCustomValidator", the same suffix rule as the other fields.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Street starts the address fields: Street, Apartment, City, State, Country and Zip. Five of
    ''' them are text boxes with seven getters each, while State is a drop-down with six.
    ''' </summary>
    Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Street is found by the bare ID "Street". The caption and the validators share that prefix,
    ''' so the field name is the part of the string to keep stable.
    ''' </summary>
    Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for Apartment, a Literal found by "ApartmentLabel".
    ''' </summary>
    Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Apartment has the same seven-getter text-box layout as Street and City.
    ''' </summary>
    Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' ApartmentRequiredFieldValidator is looked up like the others. Whether it demands
            ' input depends on that validator's own settings, which this getter neither reads nor
            ' changes.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for City, typed Literal like the other address captions.
    ''' </summary>
    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' City is typed FieldValueTextBox while State, the next field, is FieldValueDropDown. The two
    ''' getter types are not interchangeable.
    ''' </summary>
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Six IDs in this group share the "City" prefix. "City" plus
            ' "RecordControlCustomValidator" gives "CityRecordControlCustomValidator".
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' StateLabel is a Literal caption, like CityLabel and CountryLabel around it. Within this
    ''' group only the field control changes type.
    ''' </summary>
    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' State is a drop-down, unlike the text-box address fields around it, so it has no
    ''' TextBoxMaxLengthValidator getter. Code that walks the address fields' max-length validators
    ''' must skip it.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The declared type fixes the control kind. A control under this ID that is not a
            ' FieldValueDropDown fails this cast on first access, so the getter and the control
            ' must change together.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' StateRequiredFieldValidator is the first of State's four validators. Since there is
            ' no max-length validator, the next getter is the field-value one.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' State's group ends here with six getters in all, one fewer than the text-box fields
            ' around it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for Country, a Literal like StateLabel.
    ''' </summary>
    Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Country is a text box rather than a drop-down like State, so it keeps a
    ''' TextBoxMaxLengthValidator.
    ''' </summary>
    Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' CountryRequiredFieldValidator is found by "Country" plus "RequiredFieldValidator",
            ' the same suffix State uses for its required validator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Worked example: "Country" plus "TextBoxMaxLengthValidator" gives
            ' "CountryTextBoxMaxLengthValidator", an ID that has no State counterpart.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Zip ends the address fields and has the full text-box group of seven getters.
    ''' </summary>
    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Worked example for a whole group: the field ID "Zip" gives ZipLabel,
            ' ZipRequiredFieldValidator, ZipTextBoxMaxLengthValidator, ZipFieldValueValidator,
            ' ZipRecordControlCustomValidator and ZipCustomValidator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label4 and Label5 come before Label2 and Label3 in this class, so the numbers in these IDs
    ''' do not follow the order of the getters.
    ''' </summary>
    Public ReadOnly Property Label4() As BaseClasses.Web.UI.WebControls.Label
        Get
            ' Label4 is typed Label, unlike the Literal captions such as ZipLabel just before it.
            ' The two kinds are reached through getters of different declared types.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label4"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Label5 follows Label4 directly. Nothing in these getters links either label to a field.
    ''' </summary>
    Public ReadOnly Property Label5() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label5"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Photo is a FieldValueImage and has no validators of its own in this control.
    ''' </summary>
    Public ReadOnly Property Photo() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            ' Photo has neither a caption getter nor validators. Adding a check for it would need
            ' a control with an ID such as PhotoRequiredFieldValidator and a getter that follows
            ' the suffix rule.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Photo"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    ''' <summary>
    ''' FileUpload1 and FileUpload are separate upload controls, each with its own validator set.
    ''' Their IDs differ only by the trailing 1, so a slip in one of these strings finds the other
    ''' control's validator without any error. Like the drop-downs, neither has a max-length
    ''' validator.
    ''' </summary>
    Public ReadOnly Property FileUpload1() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            ' FileUpload1 has four validators and no caption getter. FileUpload's group comes much
            ' later in the class, so the two upload groups are not next to each other.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1"), BaseClasses.Web.UI.WebControls.FieldValueFileUpload)
        End Get
    End Property

    Public ReadOnly Property FileUpload1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property FileUpload1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property FileUpload1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property FileUpload1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' FileUpload1's group ends at its custom validator, four validators after the upload
            ' control itself.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for BirthDate. Unlike Date1, BirthDate has one, so the two FvDsHyperLink fields
    ''' differ in whether a caption getter exists.
    ''' </summary>
    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' BirthDate has eight getters in all: caption, text box, five validators and its
    ''' FvDsHyperLink. That is the largest group in this class.
    ''' </summary>
    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' BirthDate is a FieldValueTextBox, so its max-length validator exists alongside the
            ' link.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property BirthDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' The link is found by "BirthDate" plus "FvDsHyperLink" and has the same declared type
            ' as Date1FvDsHyperLink.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Caption for MaritalStatus, a Literal.
    ''' </summary>
    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' MaritalStatus, Gender, RecruiterCode and JobCode are drop-downs and, like State, have no
    ''' max-length validator.
    ''' </summary>
    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' MaritalStatus has six getters: caption, drop-down and four validators.
    ''' </summary>
    Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' MaritalStatusFieldValueValidator directly follows the required validator, because a
            ' drop-down has no max-length validator between them.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Gender follows the same six-getter drop-down pattern as MaritalStatus and State.
    ''' </summary>
    Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' Gender is typed FieldValueDropDown. A control under this ID that is not of that type
            ' fails the cast on first access.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for OtherInformation. The field after it returns to the text-box layout.
    ''' </summary>
    Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' OtherInformation, Objective and Reference are text boxes, so each has a max-length getter,
    ''' unlike the drop-downs MaritalStatus and Gender just before them.
    ''' </summary>
    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Worked example: "OtherInformation" plus "TextBoxMaxLengthValidator" gives
            ' "OtherInformationTextBoxMaxLengthValidator".
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Label2 appears here, after Label4 and Label5, and is typed Label like the other generic
    ''' labels.
    ''' </summary>
    Public ReadOnly Property Label2() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label2"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>
    ''' Caption for Objective, a Literal.
    ''' </summary>
    Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Objective is a FieldValueTextBox with the full set of five validators.
    ''' </summary>
    Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ObjectiveRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Objective" plus "RequiredFieldValidator" gives "ObjectiveRequiredFieldValidator",
            ' following the field-name-plus-suffix rule.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Caption for Reference. Reference is the last of the 16 text-box fields in this class.
    ''' </summary>
    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCode and JobCode are drop-downs with an FvLlsHyperLink each. That gives seven
    ''' getters per field: caption, drop-down, four validators and the link.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' RecruiterCodeFieldValueValidator is the second of the four validators for this
            ' drop-down.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCode and JobCode use FvLlsHyperLink, not the FvDsHyperLink used for Date1 and
    ''' BirthDate. Casting a lookup of one of these IDs to the other type throws.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' The link is found by "RecruiterCode" plus "FvLlsHyperLink". JobCodeFvLlsHyperLink
            ' follows the same rule.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Caption for JobCode, a Literal like RecruiterCodeLabel.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' JobCode mirrors RecruiterCode, and their ID strings differ only in the prefix. A
            ' slip in one prefix returns the other field's control of the same type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Label3 is the last generic label getter. With Label, Label1, Label2, Label4 and Label5 it
    ''' makes six Label-typed getters.
    ''' </summary>
    Public ReadOnly Property Label3() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label3"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    Public ReadOnly Property FileUpload() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            ' FileUpload is typed FieldValueFileUpload like FileUpload1. It has the same four
            ' validators and no caption getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload"), BaseClasses.Web.UI.WebControls.FieldValueFileUpload)
        End Get
    End Property

    Public ReadOnly Property FileUploadRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property FileUploadFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' FileUploadFieldValueValidator belongs to FileUpload and is found by the ID without
            ' the 1.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property FileUploadRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property FileUploadCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The lookups end with this getter. GetRecord and Page below do not search the tree by
            ' ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property


#End Region

#Region "Methods"

	''' <summary>
	''' Returns the record which is bound to this record control.
	''' </summary>
	Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
		' readWrite is passed to GetRecordData unchanged.
		Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
		' Callers must handle Nothing. When GetRecordData yields no record, this returns Nothing
		' instead of throwing.
		If record Is Nothing Then
			' GetRecord(True) and GetRecord(False) both return Nothing on this path, so callers
			' must check the result before reading fields. The readWrite flag makes no difference
			' on this branch.
			Return Nothing
		End If
		' CType throws InvalidCastException if the bound record is any IRecord other than an
		' ApplicantRecord, so data bound to this control must arrive as ApplicantRecord instances.
		Return CType(record, ZenvoVo.Business.ApplicantRecord)
	End Function

#End Region

#Region "Helper Properties"

	''' <summary>
	''' Shadows hides the base Page only for callers that hold this control as
	''' ApplicantRecordControl. Through a base-class reference they get MyBase.Page with its
	''' original type.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' CType throws InvalidCastException if the hosting page does not derive from BasePage.
			' If MyBase.Page is Nothing, this returns Nothing.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

#End Region
	
End Class

#End Region

End Namespace
