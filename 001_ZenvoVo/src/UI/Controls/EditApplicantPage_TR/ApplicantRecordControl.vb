Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.Business

#Region "Section 1: Do not modify this section."

Namespace UI.Controls.EditApplicantPage_TR

#End Region

''' <summary>
''' The ToolboxData tag name must match the class name ApplicantRecordControl so the designer emits
''' markup for this type. PersistChildren(True) keeps the child controls as nested markup inside the
''' tag, which is where the ID lookups below search.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantRecordControl runat=server></{0}:ApplicantRecordControl>")> _
Public Class ApplicantRecordControl
      Inherits BaseApplicationRecordControl
  
#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' The hookup is made in the constructor so every instance, whether built from markup or from
    ''' code, has the handler in place before the base class can run its first query. Without this
    ''' call the record query runs without the signed-in user filter added below.
    ''' </summary>
    Public Sub New()
        ' VB runs the base constructor before this line, so the handler is attached after the base
        ' part of the object exists and before any outside caller can reach the instance.
        ' Constructing an instance attaches the handler once, and any further attachment comes
        ' only from someone calling AddSpecialEventHookUps directly.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This is public and not guarded. A second call attaches the handler again, so each query
    ''' would get the same filter added once more.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
        
        ' The handler is bound through Me, and Handle_PreRunQuery is Overridable. So a subclass
        ' override is what runs on PreRunQuery, and that override then has to add the signed-in
        ' user filter itself or call this one.
        AddHandler MyBase.PreRunQuery, AddressOf Me.Handle_PreRunQuery
    End Sub
#End Region

#Region "Handlers for your Widget Events"

    ''' <summary>
    ''' This runs before every record query of this control and narrows it to the signed-in
    ''' applicant's row. It never sets e.Cancel, so the query always goes ahead after the filter is
    ''' added.
    ''' </summary>
    Protected Overridable Sub Handle_PreRunQuery( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs)
        ' The reader comes from the base class and is the one it is about to run. The filter is
        ' changed in place, so it only takes effect if it is added during PreRunQuery, before the
        ' query executes.
        Dim dataReader As BaseClasses.Data.DataReader = Me.GetDataReader()
        ' The new filter is appended to the compound filter the reader already holds rather than
        ' replacing it. Any conditions set earlier on the same reader are kept.
        Dim dataFilter As BaseClasses.Data.CompoundFilter = dataReader.GetFilter()
        ' The filter matches the Applicant_.ID column against the signed-in user with EqualsTo.
        ' The table is looked up from the type-name string "ZenvoVo.Business.ApplicantTable,
        ' App_Code" at run time. Renaming that class or moving it out of App_Code still compiles,
        ' but fails here when the query runs. The column's unique name "Applicant_.ID" and the
        ' alias "Applicant_" must stay in step with the table definition. A new table instance is
        ' created on every query just to reach its column list. The closing False is passed as
        ' given.
        dataFilter.AddFilter(New SignedInUserFilter(BaseClasses.Data.BaseTable.CreateInstance("ZenvoVo.Business.ApplicantTable, App_Code").TableDefinition.ColumnList.GetByUniqueName("Applicant_.ID"), New IdentifierAliasInfo("Applicant_", Nothing), BaseClasses.Data.BaseFilter.ComparisonOperator.EqualsTo, False))
    End Sub

#End Region

  
#Region "Section 3: Do not modify this section."

    ''' <summary>
    ''' Every control property in this section finds its control by ID somewhere below this record
    ''' control, on each read. Nothing is stored between reads, so a property read inside a loop
    ''' repeats the search each time. The ID string must equal the ID in the page markup. A control
    ''' renamed in markup but not here is not caught by the compiler.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' The found control is converted to the declared return type on the way out. A control
            ' of another type registered under this ID fails at run time rather than at compile
            ' time.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogIcon")
        End Get
    End Property

    ''' <summary>
    ''' Like ApplicantDialogIcon, this has no field or validator properties paired with it. It is
    ''' typed as Literal, the same type used for every field caption property such as EMailLabel and
    ''' CityLabel.
    ''' </summary>
    Public ReadOnly Property ApplicantDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The search root is Me, so the title must sit inside this record control's child
            ' tree. A control with this ID placed elsewhere on the page is outside the search.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDialogTitle")
        End Get
    End Property

    ''' <summary>
    ''' Which applicant record is loaded is decided by the filter added in Handle_PreRunQuery, not
    ''' by the value shown in this text box.
    ''' </summary>
    Public ReadOnly Property ApplicantID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The ID is the bare field name. Every validator ID for this field is built by
            ' appending a fixed suffix to it, for example "ApplicantID" plus
            ' "RequiredFieldValidator" gives "ApplicantIDRequiredFieldValidator" below.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantID")
        End Get
    End Property

    ''' <summary>
    ''' Each text field has the same set of up to five checks, each fetched by its own ID: required,
    ''' maximum length, field value, record-level custom and plain custom validator. Adding a field
    ''' means adding all of the matching properties with IDs that follow this naming pattern.
    ''' </summary>
    Public ReadOnly Property ApplicantIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The validator is only fetched here. Nothing in this class turns it on or off, so
            ' whether ApplicantID may be left empty depends on the validator control's own
            ' settings.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' ApplicantID is a FieldValueTextBox, so it gets this maximum-length property. Fields typed as
    ''' drop-down, image or file upload have no such property in this class.
    ''' </summary>
    Public ReadOnly Property ApplicantIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' The suffix here is "FieldValueValidator", not "Validator" alone. An ID in markup that drops
    ''' part of the suffix will not match this string.
    ''' </summary>
    Public ReadOnly Property ApplicantIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator and CustomValidator are distinct types with distinct IDs. The
    ''' control in markup under each ID must be of the declared type, because the result is
    ''' converted to it on return.
    ''' </summary>
    Public ReadOnly Property ApplicantIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth of ApplicantID's validator properties. ApplicantID has no caption Literal
    ''' property in this class, unlike EMail and most of the fields after it.
    ''' </summary>
    Public ReadOnly Property ApplicantIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantIDCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Date1 is a text box field rather than a drop-down, so it carries the maximum-length
    ''' validator as well as the other four, plus the Date1FvDsHyperLink property further down.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1")
        End Get
    End Property

    ''' <summary>
    ''' The digit stays inside the prefix: "Date1" plus "RequiredFieldValidator". Renaming the field
    ''' in markup means changing all seven Date1-prefixed ID strings in this class together.
    ''' </summary>
    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' Date1 and BirthDate are the two text box fields that also have an FvDsHyperLink. Both keep
    ''' this length check, unlike the drop-down fields.
    ''' </summary>
    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the other FieldValueValidator properties. The ID is
    ''' "Date1FieldValueValidator", with the field ID copied exactly as the prefix.
    ''' </summary>
    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' The record-level custom validator for Date1 is a separate control from Date1CustomValidator
    ''' below. Each is found by its own ID and neither lookup depends on the other.
    ''' </summary>
    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This completes Date1's five validator properties. Like ApplicantID, Date1 has no caption
    ''' Literal property in this class.
    ''' </summary>
    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This link is fetched with the same lookup as the field it belongs to. Its type is named
    ''' without a namespace, so it must be reachable through the imports or the enclosing namespace.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            ' Only Date1 and BirthDate have an FvDsHyperLink property in this class. The ID is the
            ' field name followed by "FvDsHyperLink", so renaming the field means renaming this ID
            ' too.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink")
        End Get
    End Property

    ''' <summary>
    ''' Label is typed as Label, not Literal, and its name is not tied to any field. It is one of
    ''' five such properties, the others being Label1 to Label4, and none of them has validators.
    ''' </summary>
    Public ReadOnly Property Label() As BaseClasses.Web.UI.WebControls.Label
        Get
            ' The ID string is the bare word "Label". The return type is written fully qualified,
            ' which keeps it apart from this property of the same name.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label")
        End Get
    End Property

    ''' <summary>
    ''' The caption and the field are separate controls looked up independently. EMailLabel can
    ''' still be found after the EMail ID changes, and the other way round.
    ''' </summary>
    Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel")
        End Get
    End Property

    ''' <summary>
    ''' EMail uses the same FieldValueTextBox type as FullName or City. This class adds nothing
    ''' specific to its contents; any checks come from the five validator properties below.
    ''' </summary>
    Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail")
        End Get
    End Property

    ''' <summary>
    ''' Worked example of the naming rule: "EMail" plus "RequiredFieldValidator" gives this ID. The
    ''' prefix must be the field ID exactly as written, including its capital M.
    ''' </summary>
    Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' The length check belongs to EMail because EMail is a text box. Changing EMail to a drop-down
    ''' in markup would leave this lookup pointing at a control that no longer fits the field.
    ''' </summary>
    Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Follows the shared pattern: "EMail" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' The record-level variant is typed RecordControlCustomValidator. A plain CustomValidator
    ''' registered under this ID does not match the declared type.
    ''' </summary>
    Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth EMail validator. EMail, like every text field after it here, has one
    ''' caption Literal, one field and five validator properties.
    ''' </summary>
    Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' The caption is its own Literal control, so changing the caption does not touch the Password
    ''' field or its validators.
    ''' </summary>
    Public ReadOnly Property PasswordLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordLabel")
        End Get
    End Property

    ''' <summary>
    ''' Password uses the same FieldValueTextBox type and validator set as the plain text fields.
    ''' This control does nothing different with its value.
    ''' </summary>
    Public ReadOnly Property Password() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The lookup returns the box itself. Reading or writing its value is left to the
            ' callers and the base class.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Password")
        End Get
    End Property

    ''' <summary>
    ''' Worked example of the naming rule: "Password" plus "RequiredFieldValidator".
    ''' </summary>
    Public ReadOnly Property PasswordRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' Password is a text box, so it has the maximum-length property like the other text fields.
    ''' </summary>
    Public ReadOnly Property PasswordTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the other field value validators: "Password" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property PasswordFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' The record-level custom validator for Password, found by its own ID and typed
    ''' RecordControlCustomValidator.
    ''' </summary>
    Public ReadOnly Property PasswordRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the last of Password's five validator properties. The FullName group that follows
    ''' repeats the same caption, field and validator layout.
    ''' </summary>
    Public ReadOnly Property PasswordCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PasswordCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Label1 is one of the generic Label-typed properties with no field attached. Its place in
    ''' this list has no effect on lookup, since each property searches on its own.
    ''' </summary>
    Public ReadOnly Property Label1() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label1")
        End Get
    End Property

    ''' <summary>
    ''' Caption for FullName. Like every other field caption property here, it is typed Literal, not
    ''' Label.
    ''' </summary>
    Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel")
        End Get
    End Property

    ''' <summary>
    ''' FullName is a single FieldValueTextBox. This class does not split it into parts or combine
    ''' it with any other field.
    ''' </summary>
    Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName")
        End Get
    End Property

    ''' <summary>
    ''' "FullName" plus "RequiredFieldValidator". If FullName is renamed in markup, this ID and the
    ''' four validator IDs after it change with it.
    ''' </summary>
    Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' FullName is a text box and so has the length check, like EMail and Password.
    ''' </summary>
    Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "FullName" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property FullNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' Typed RecordControlCustomValidator. The control under this ID must be of that type for the
    ''' conversion on return to succeed.
    ''' </summary>
    Public ReadOnly Property FullNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth FullName validator.
    ''' </summary>
    Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for HomePhone. Its ID is the field ID plus "Label", as for the other captions.
    ''' </summary>
    Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel")
        End Get
    End Property

    ''' <summary>
    ''' HomePhone and CellPhone are two independent text box fields with identical validator sets.
    ''' Nothing in this class links their values or requires one of them.
    ''' </summary>
    Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone")
        End Get
    End Property

    ''' <summary>
    ''' "HomePhone" plus "RequiredFieldValidator". Whether a home phone is required is settled by
    ''' this validator control, not by code here.
    ''' </summary>
    Public ReadOnly Property HomePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' The phone fields are plain text boxes, so they get the length check like the other text
    ''' fields.
    ''' </summary>
    Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "HomePhone" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property HomePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for HomePhone.
    ''' </summary>
    Public ReadOnly Property HomePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth HomePhone validator.
    ''' </summary>
    Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for CellPhone, separate from the HomePhoneLabel above.
    ''' </summary>
    Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel")
        End Get
    End Property

    ''' <summary>
    ''' CellPhone is typed FieldValueTextBox, the same as HomePhone. The two differ only in their ID
    ''' strings.
    ''' </summary>
    Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone")
        End Get
    End Property

    ''' <summary>
    ''' "CellPhone" plus "RequiredFieldValidator". This is set independently from
    ''' HomePhoneRequiredFieldValidator.
    ''' </summary>
    Public ReadOnly Property CellPhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the length check for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "CellPhone" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property CellPhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for CellPhone.
    ''' </summary>
    Public ReadOnly Property CellPhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth CellPhone validator.
    ''' </summary>
    Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for Street, the first of the address fields that run through Zip.
    ''' </summary>
    Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel")
        End Get
    End Property

    ''' <summary>
    ''' Street is one of the address text boxes. Of the address fields, only State is a drop-down.
    ''' </summary>
    Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street")
        End Get
    End Property

    ''' <summary>
    ''' "Street" plus "RequiredFieldValidator".
    ''' </summary>
    Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' Street is a text box, so it has a length check.
    ''' </summary>
    Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "Street" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for Street.
    ''' </summary>
    Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth Street validator.
    ''' </summary>
    Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel")
        End Get
    End Property

    ''' <summary>
    ''' Apartment has its own text box and its own full validator set. Nothing here ties it to
    ''' Street.
    ''' </summary>
    Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment")
        End Get
    End Property

    ''' <summary>
    ''' "Apartment" plus "RequiredFieldValidator". Whether Apartment may be left blank depends only
    ''' on this validator control's own settings.
    ''' </summary>
    Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the length check for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "Apartment" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property ApartmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for Apartment.
    ''' </summary>
    Public ReadOnly Property ApartmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth Apartment validator.
    ''' </summary>
    Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for City.
    ''' </summary>
    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel")
        End Get
    End Property

    ''' <summary>
    ''' City is a text box, unlike State that follows it.
    ''' </summary>
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City")
        End Get
    End Property

    ''' <summary>
    ''' "City" plus "RequiredFieldValidator".
    ''' </summary>
    Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the length check for City.
    ''' </summary>
    Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "City" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for City.
    ''' </summary>
    Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the fifth City validator.
    ''' </summary>
    Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for State. Captions are Literal for drop-down fields too.
    ''' </summary>
    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel")
        End Get
    End Property

    ''' <summary>
    ''' State is a drop-down list, so unlike the text fields it has no TextBoxMaxLengthValidator
    ''' property. Its value is chosen from the list rather than typed.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' This is the first of three FieldValueDropDown properties here, with RecruiterCode
            ' and JobCode. The result is converted to the drop-down type, so a text box under this
            ' ID fails on read.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State")
        End Get
    End Property

    Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "State" plus "RequiredFieldValidator". The State group has four validator
            ' properties, not five.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator")
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: "State" plus "FieldValueValidator".
    ''' </summary>
    Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the record-level custom validator for State.
    ''' </summary>
    Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' This is the last of State's four validator properties.
    ''' </summary>
    Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Caption for Country.
    ''' </summary>
    Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel")
        End Get
    End Property

    Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Country is a FieldValueTextBox even though State beside it is a drop-down. That is
            ' why it keeps the length validator below.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country")
        End Get
    End Property

    Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Country" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This is the length check for Country, present because Country is a text box.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property CountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "Country" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property CountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for Country.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth Country validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator")
        End Get
    End Property

    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for Zip, the last of the address captions.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel")
        End Get
    End Property

    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Zip is a text box. This class adds no check of its own on its value beyond the five
            ' validators fetched below.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip")
        End Get
    End Property

    Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Zip" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This is the length check for Zip.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "Zip" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for Zip.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth Zip validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Label4 is another generic Label-typed property with no field or validators attached.
    ''' </summary>
    Public ReadOnly Property Label4() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label4")
        End Get
    End Property

    ''' <summary>
    ''' Photo has no validator properties of its own here. Only the upload controls carry required
    ''' and custom checks.
    ''' </summary>
    Public ReadOnly Property Photo() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            ' Photo and FileUpload1 are separate controls found by separate IDs. Nothing in this
            ' class passes an uploaded file to the image.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Photo")
        End Get
    End Property

    ''' <summary>
    ''' FileUpload1 and FileUpload are two separate upload controls with their own validator sets.
    ''' Neither has a maximum-length validator, which exists here only for text boxes.
    ''' </summary>
    Public ReadOnly Property FileUpload1() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            ' The result is converted to FieldValueFileUpload. A different control type under
            ' "FileUpload1" fails when the property is read.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1")
        End Get
    End Property

    Public ReadOnly Property FileUpload1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "FileUpload1" plus "RequiredFieldValidator". The digit is part of the prefix, just
            ' as in Date1.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property FileUpload1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "FileUpload1" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1FieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property FileUpload1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for FileUpload1.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1RecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property FileUpload1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the last of FileUpload1's four validator properties.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload1CustomValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for BirthDate.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel")
        End Get
    End Property

    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' BirthDate is a text box with an FvDsHyperLink, the same combination as Date1.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate")
        End Get
    End Property

    Public ReadOnly Property BirthDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "BirthDate" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' BirthDate is a text box, so it keeps the length check.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "BirthDate" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for BirthDate.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth BirthDate validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator")
        End Get
    End Property

    Public ReadOnly Property BirthDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' This is the second and last FvDsHyperLink property here. Its ID follows the same
            ' field-name-plus-suffix rule as Date1FvDsHyperLink.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for MaritalStatus.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel")
        End Get
    End Property

    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' MaritalStatus is typed FieldValueTextBox, not drop-down. This is why it has all five
            ' validators, including the length check.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "MaritalStatus" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length check is present because MaritalStatus is a text box.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "MaritalStatus" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for MaritalStatus.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth MaritalStatus validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator")
        End Get
    End Property

    Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for Gender.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel")
        End Get
    End Property

    Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Gender is also a text box rather than a drop-down, with the full five-validator set.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender")
        End Get
    End Property

    Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Gender" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property GenderTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This is the length check for Gender.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "Gender" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for Gender.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth Gender validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator")
        End Get
    End Property

    Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for OtherInformation.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel")
        End Get
    End Property

    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' OtherInformation is a FieldValueTextBox like the short fields. Nothing here sets it
            ' up differently for longer text.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation")
        End Get
    End Property

    Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "OtherInformation" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length limit for OtherInformation comes from this validator control's own
            ' settings. This class sets no limit itself.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "OtherInformation" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for OtherInformation.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth OtherInformation validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator")
        End Get
    End Property

    Public ReadOnly Property Label2() As BaseClasses.Web.UI.WebControls.Label
        Get
            ' Label2 is another generic Label-typed property with no field attached.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label2")
        End Get
    End Property

    Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for Objective.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel")
        End Get
    End Property

    Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Objective is a text box with the full validator set.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective")
        End Get
    End Property

    Public ReadOnly Property ObjectiveRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Objective" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property ObjectiveTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This is the length check for Objective.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property ObjectiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "Objective" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property ObjectiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for Objective.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property ObjectiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth Objective validator.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveCustomValidator")
        End Get
    End Property

    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for Reference.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel")
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Reference is a text box with the full validator set.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference")
        End Get
    End Property

    Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Reference" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This is the length check for Reference.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator")
        End Get
    End Property

    Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "Reference" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for Reference.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the fifth Reference validator, and the last text field group in this class.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator")
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for RecruiterCode.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel")
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCode is a drop-down like State and has no maximum-length validator. The
    ''' FvLlsHyperLink beside it is fetched by its own ID further down.
    ''' </summary>
    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode")
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "RecruiterCode" plus "RequiredFieldValidator". For a drop-down this is the only
            ' required check fetched here.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "RecruiterCode" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for RecruiterCode.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the last of RecruiterCode's four validator properties.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator")
        End Get
    End Property

    ''' <summary>
    ''' Only RecruiterCode and JobCode have an FvLlsHyperLink property in this class, and both are
    ''' drop-downs. The ID is the field name plus "FvLlsHyperLink".
    ''' </summary>
    Public ReadOnly Property RecruiterCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFvLlsHyperLink")
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Caption for JobCode.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel")
        End Get
    End Property

    ''' <summary>
    ''' JobCode follows the same pattern as RecruiterCode: a drop-down, four validators without a
    ''' length check, and a separate FvLlsHyperLink property.
    ''' </summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' JobCode is the third and last FieldValueDropDown property. A text box under this ID
            ' fails the conversion on read.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode")
        End Get
    End Property

    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "JobCode" plus "RequiredFieldValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "JobCode" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for JobCode.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the last of JobCode's four validator properties.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator")
        End Get
    End Property

    Public ReadOnly Property JobCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' This is the second and last FvLlsHyperLink property, matching the RecruiterCode one.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFvLlsHyperLink")
        End Get
    End Property

    Public ReadOnly Property Label3() As BaseClasses.Web.UI.WebControls.Label
        Get
            ' Label3 is the last of the generic Label-typed properties here.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Label3")
        End Get
    End Property

    ''' <summary>
    ''' This ID differs from FileUpload1 only by the trailing digit. Swapping the two strings would
    ''' bind each property to the other upload control without any compile error.
    ''' </summary>
    Public ReadOnly Property FileUpload() As BaseClasses.Web.UI.WebControls.FieldValueFileUpload
        Get
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUpload")
        End Get
    End Property

    Public ReadOnly Property FileUploadRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "FileUpload" plus "RequiredFieldValidator". This differs from FileUpload1's
            ' validator ID only by the digit, so the same care applies to all four validator IDs.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRequiredFieldValidator")
        End Get
    End Property

    Public ReadOnly Property FileUploadFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same pattern: "FileUpload" plus "FieldValueValidator".
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadFieldValueValidator")
        End Get
    End Property

    Public ReadOnly Property FileUploadRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is the record-level custom validator for the second upload control.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadRecordControlCustomValidator")
        End Get
    End Property

    Public ReadOnly Property FileUploadCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is the last of FileUpload's four validator properties, and the last control
            ' property in this class.
            Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FileUploadCustomValidator")
        End Get
    End Property

  
#End Region

  
#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' This passes readWrite straight through to GetRecordData and returns the result typed as
    ''' ApplicantRecord. The record comes from the same base query that Handle_PreRunQuery narrows.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord

        ' This method keeps nothing between calls. Each call asks the base class again and passes
        ' readWrite along unchanged.
        Return GetRecordData(readWrite)
    End Function

    ''' <summary>
    ''' Overloads hides the inherited Page property with one typed as BasePage; it does not override
    ''' it. Code holding this control through a plain Control or Page-typed reference still gets the
    ''' base property. The value is converted on every read, so hosting the control on a page that
    ''' does not derive from BasePage fails at the first read. Before the control is added to a
    ''' page, MyBase.Page is Nothing, and Nothing passes through.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' MyBase reaches the inherited Page property directly. Inside this class a bare Page
            ' or Me.Page would call this same property again and never return.
            Return MyBase.Page
        End Get
    End Property

#End Region

End Class

#Region "Section 5: Do not modify this section."
End Namespace

#End Region
