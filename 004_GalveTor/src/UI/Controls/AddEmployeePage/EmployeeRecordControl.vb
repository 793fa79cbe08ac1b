Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports GalveTor.Business

Namespace UI.Controls.AddEmployeePage

''' <summary>
''' Employee Record Record Control
''' </summary>
<ToolboxData("<{0}:EmployeeRecordControl runat=server></{0}:EmployeeRecordControl>"), _
 PersistChildrenAttribute(True), _
 System.ComponentModel.DesignerAttribute("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EmployeeRecordControl 
	Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' The constructor runs before ASP.NET adds the child controls parsed from the markup. Any hookup
  ''' placed in AddSpecialEventHookUps therefore cannot reach the fields through the lookup
  ''' properties below. Wiring that needs those fields has to happen at a later page stage.
  ''' </summary>
  Public Sub New()
    ' Exposes the controls that the markup places inside one employee record control, as read-only
    ' typed properties: a dialog icon and title, then, for each field, a label, an input and its
    ' validators. Each property finds its control on demand by passing this control and a fixed ID
    ' to Utils.MiscUtils.FindControlRecursively and casting the result, so the control tree is the
    ' only state these members share. GetRecord narrows the record from GetRecordData to
    ' EmployeeRecord, and Page narrows the hosting page to BasePage. Within this class, Me has
    ' this type, so this call binds to the AddSpecialEventHookUps declared here rather than to any
    ' base member of the same signature.
    Me.AddSpecialEventHookUps()
  End Sub

#Region "Event Handlers"



#End Region


  
#Region "Helper Functions"

  ''' <summary>
  ''' This method is declared Overloads rather than Overrides, so it hides by signature. A call made
  ''' through a base-class reference never reaches it. Web Forms builds the control tree anew on
  ''' each request, so whatever is added here runs once per instance on every request.
  ''' </summary>
  Public Overloads Sub AddSpecialEventHookUps()
    
  End Sub

#End Region

  
#Region "Public Properties"

	''' <summary>
	''' Every property in this region looks its control up by ID each time it is read, searching
	''' this control's subtree. Nothing is cached, so code that reads the same field several times
	''' in one request should keep the result in a local. The ID string must match the ID in the
	''' markup exactly. A renamed ID is not caught at compile time and only shows up when the
	''' property is first used.
	''' </summary>
	Public ReadOnly Property EmployeeDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
        Get
            ' If a control with this ID exists but is of another type, CType throws
            ' InvalidCastException instead of returning Nothing. If the lookup yields Nothing,
            ' CType passes Nothing through, so callers must check the result before using it. The
            ' Global prefix resolves the name from the root namespace, so a BaseClasses namespace
            ' or type nested under GalveTor cannot capture it.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
        End Get
	End Property

	''' <summary>
	''' The title is typed as the BaseClasses Literal. Both System.Web.UI.WebControls and
	''' BaseClasses.Web.UI.WebControls are imported and both supply a Literal, so the full Global
	''' path is what keeps the name unambiguous at compile time.
	''' </summary>
	Public ReadOnly Property EmployeeDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The dialog title and icon sit outside the field groups and have no validators. The
            ' search starts at this record control, so a title placed elsewhere on the page,
            ' outside this control, is never returned.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Each field group opens with a label whose ID is the input's ID with Label appended. The
	''' label and the input are found independently, so removing either one from the markup leaves
	''' the other property working.
	''' </summary>
	Public ReadOnly Property EmployeeNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            ' If the markup's label ID is renamed but this string is not, the label still renders
            ' on the page while this property yields Nothing. Nothing fails until code reads the
            ' property.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Most field groups expose the same set of controls, each found under its own ID: the label,
	''' the input, and the required, max-length, field-value, record-level custom and plain custom
	''' validators. A new field needs every one of these properties, with IDs that follow the same
	''' pattern as in the markup.
	''' </summary>
	Public ReadOnly Property EmployeeNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' EmployeeNo is the first of the text-box inputs. Code that needs both this box and
            ' one of its validators runs two separate subtree searches, and neither property
            ' refers to the other.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' The full Global path is needed here as well, because System.Web.UI.WebControls also defines
	''' a RequiredFieldValidator and both namespaces are imported.
	''' </summary>
	Public ReadOnly Property EmployeeNoRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The property only hands back the validator. It never sets whether the field is
            ' required, so that choice rests entirely with the control in the markup.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' No length limit is read or set in this class. Whatever limit EmployeeNo has lives on the
	''' validator control this lookup returns.
	''' </summary>
	Public ReadOnly Property EmployeeNoTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Changing this ID without changing the markup turns the property into a source of
            ' Nothing. Any caller that then touches a member of the result gets a
            ' NullReferenceException.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' FieldValueValidator, RecordControlCustomValidator and CustomValidator are three distinct
	''' types. Pointing one property's ID string at another kind's control fails at the cast, so
	''' each ID must stay with the property of matching type.
	''' </summary>
	Public ReadOnly Property EmployeeNoFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Like every validator property here, this one has no setter. The validator can be
            ' adjusted through the returned reference, but never swapped out through this class.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' This is the record-level custom validator for EmployeeNo. Nothing in this class reads it, so
	''' its behaviour comes only from the control itself.
	''' </summary>
	Public ReadOnly Property EmployeeNoRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' EmployeeNoRecordControlCustomValidator and EmployeeNoCustomValidator are separate properties
	''' of separate types, looked up under separate IDs. Neither one falls back to the other when
	''' its control is absent.
	''' </summary>
	Public ReadOnly Property EmployeeNoCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' An unqualified CustomValidator would clash with
            ' System.Web.UI.WebControls.CustomValidator from the imports. The Global path fixes
            ' the BaseClasses type.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' FullName has exactly the EmployeeNo layout of seven properties. Its label and its five
	''' validators are found under the input ID with Label, RequiredFieldValidator,
	''' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator or
	''' CustomValidator appended.
	''' </summary>
	Public ReadOnly Property FullNameLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' The string here is just FullName, which is a prefix of every other ID in this group. Only a
	''' control whose ID equals this string counts, so FullNameLabel and the validators are not
	''' picked up by mistake.
	''' </summary>
	Public ReadOnly Property FullName() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullName"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' FullName's required-field validator is separate from EmployeeNo's. Each field's validators
	''' are addressed only through that field's own properties.
	''' </summary>
	Public ReadOnly Property FullNameRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Each text field carries its own max-length validator, so FullName's limit and EmployeeNo's
	''' limit can differ without any change in this class.
	''' </summary>
	Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' The field-value validator for FullName is found in the same way as the others, with no
	''' reference to the FullName text box itself.
	''' </summary>
	Public ReadOnly Property FullNameFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level and plain custom validators for FullName are two properties with two IDs,
	''' matching the split already made for EmployeeNo.
	''' </summary>
	Public ReadOnly Property FullNameRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	Public ReadOnly Property FullNameCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The last property of the FullName group. Adding a field after it means copying all
            ' seven properties with the new field's ID as the prefix of each string.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' HireStartDate opens the first of the three date groups. These have eight properties each,
	''' the usual seven plus an FvDsHyperLink.
	''' </summary>
	Public ReadOnly Property HireStartDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' HireStartDate is typed as a FieldValueTextBox, just like the plain text fields. Nothing in
	''' this class parses or formats its value as a date.
	''' </summary>
	Public ReadOnly Property HireStartDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' A date input and a text input are interchangeable as far as this cast goes. Both
            ' must be FieldValueTextBox, so swapping the markup to a different date control type
            ' breaks this property.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' The required-field validator for the start date is looked up on its own. It is present
	''' whether or not the FvDsHyperLink is.
	''' </summary>
	Public ReadOnly Property HireStartDateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' A date text box still has a max-length validator, the same as every other text box here. A
	''' length limit therefore applies to whatever text is typed into the date.
	''' </summary>
	Public ReadOnly Property HireStartDateTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' The field-value validator is the closest thing this group has to a typed check. This class
	''' does not configure it, so any date-format rule lives on the control.
	''' </summary>
	Public ReadOnly Property HireStartDateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for the start date, reached only by this exact ID.
	''' </summary>
	Public ReadOnly Property HireStartDateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' The plain custom validator for HireStartDate. Like its record-level counterpart, nothing in
	''' this class calls it or changes it.
	''' </summary>
	Public ReadOnly Property HireStartDateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Only the three date fields, HireStartDate, HireEndDate and BirthDate, expose an
	''' FvDsHyperLink. The type name is unqualified, so it resolves through the enclosing namespaces
	''' before this file's Imports. A same-named type added under GalveTor.UI.Controls would take its
	''' place.
	''' </summary>
	Public ReadOnly Property HireStartDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' The hyperlink's ID is the field ID with FvDsHyperLink appended. That is the only
            ' suffix outside the seven used by ordinary fields, and only the three date fields
            ' have it.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateFvDsHyperLink"), FvDsHyperLink)
        End Get
	End Property

	''' <summary>
	''' HireEndDate repeats HireStartDate's eight-property layout. The IDs differ only in Start
	''' versus End, so a one-word slip in any string would return the other date's control with no
	''' exception, since both have the same types.
	''' </summary>
	Public ReadOnly Property HireEndDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' No member here relates HireEndDate to HireStartDate. Any rule about the order of the two
	''' dates is not applied by this class.
	''' </summary>
	Public ReadOnly Property HireEndDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The cast target matches HireStartDate's, FieldValueTextBox. The two date boxes can
            ' therefore be handled by the same caller code.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' The end date has its own required-field validator, independent of the start date's. Whether
	''' either is required is decided by its own control.
	''' </summary>
	Public ReadOnly Property HireEndDateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for HireEndDate. It is looked up by its own ID, exactly as for the
	''' start date.
	''' </summary>
	Public ReadOnly Property HireEndDateTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for HireEndDate, typed like those of every other field.
	''' </summary>
	Public ReadOnly Property HireEndDateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for HireEndDate. As elsewhere, its ID is the field ID plus
	''' RecordControlCustomValidator.
	''' </summary>
	Public ReadOnly Property HireEndDateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' The plain custom validator closes the usual seven. The date hyperlink below makes this
	''' group's eighth property.
	''' </summary>
	Public ReadOnly Property HireEndDateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' HireEndDate has the same pairing as HireStartDateFvDsHyperLink. The text box and its
	''' hyperlink are looked up independently, so either one can be present in the markup without
	''' the other.
	''' </summary>
	Public ReadOnly Property HireEndDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' The end date's hyperlink is cast to FvDsHyperLink by the same unqualified name. It
            ' resolves exactly as for HireStartDate's hyperlink.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateFvDsHyperLink"), FvDsHyperLink)
        End Get
	End Property

	''' <summary>
	''' SocialSecurityNo returns to the seven-property layout, with no hyperlink.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' SocialSecurityNo is a plain FieldValueTextBox. This class adds no formatting of its own, so
	''' how the number is shown and checked depends on the control and its validators.
	''' </summary>
	Public ReadOnly Property SocialSecurityNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for SocialSecurityNo, located under its exact ID.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' The max-length validator is the only length check this class exposes for the number. Its
	''' limit is whatever the control carries.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for SocialSecurityNo, typed as the BaseClasses FieldValueValidator
	''' like every other.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' The record-level custom validator is reached by its own ID, apart from the plain custom
	''' validator below it.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for SocialSecurityNo. Nothing in this class invokes it.
	''' </summary>
	Public ReadOnly Property SocialSecurityNoCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' DriverLicenseNo has the standard seven properties, with every ID prefixed by
	''' DriverLicenseNo.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' DriverLicenseNo is a text box. As with the other identifier fields, its value is not
	''' interpreted anywhere in this class.
	''' </summary>
	Public ReadOnly Property DriverLicenseNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for DriverLicenseNo.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for DriverLicenseNo. Its limit is independent of SocialSecurityNo's,
	''' because each is a separate control.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for DriverLicenseNo, found by exact ID.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for DriverLicenseNo.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for DriverLicenseNo. If this ID is misspelled, the property returns
	''' Nothing rather than throwing.
	''' </summary>
	Public ReadOnly Property DriverLicenseNoCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' HealthCareNo follows the same seven-property layout as the other identifier fields.
	''' </summary>
	Public ReadOnly Property HealthCareNoLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' HealthCareNo is a FieldValueTextBox, so code written for SocialSecurityNo or DriverLicenseNo
	''' works on it unchanged.
	''' </summary>
	Public ReadOnly Property HealthCareNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for HealthCareNo.
	''' </summary>
	Public ReadOnly Property HealthCareNoRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for HealthCareNo.
	''' </summary>
	Public ReadOnly Property HealthCareNoTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for HealthCareNo.
	''' </summary>
	Public ReadOnly Property HealthCareNoFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for HealthCareNo.
	''' </summary>
	Public ReadOnly Property HealthCareNoRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for HealthCareNo.
	''' </summary>
	Public ReadOnly Property HealthCareNoCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' CurrentPositionID starts another standard seven-property group, including a max-length
	''' validator.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' CurrentPositionID is a text box, not a drop-down like State. The position is therefore
	''' entered as text, and placing a FieldValueDropDown under this ID would make the cast fail.
	''' </summary>
	Public ReadOnly Property CurrentPositionID() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionID"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for CurrentPositionID. Being an ID field gives it no lookup or list
	''' check here.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' A max-length validator exists for CurrentPositionID precisely because the input is a text
	''' box. State, which is a drop-down, has none.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' The field-value validator is where any check of the entered position value would sit. This
	''' class only hands it out.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for CurrentPositionID.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for CurrentPositionID.
	''' </summary>
	Public ReadOnly Property CurrentPositionIDCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' WageType follows the standard layout. Its label ID is WageTypeLabel.
	''' </summary>
	Public ReadOnly Property WageTypeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' WageType is typed as a text box. Any fixed set of allowed wage types is not enforced by the
	''' type of this property.
	''' </summary>
	Public ReadOnly Property WageType() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageType"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for WageType.
	''' </summary>
	Public ReadOnly Property WageTypeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' WageType's max-length validator is what bounds the entered text, as far as this class shows.
	''' </summary>
	Public ReadOnly Property WageTypeTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for WageType.
	''' </summary>
	Public ReadOnly Property WageTypeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for WageType.
	''' </summary>
	Public ReadOnly Property WageTypeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for WageType.
	''' </summary>
	Public ReadOnly Property WageTypeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "WageTypeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' DepartmentCode follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property DepartmentCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' DepartmentCode is a text box, like CurrentPositionID. Switching it to a drop-down would
	''' require changing this property's type, and removing its max-length validator property to
	''' match State.
	''' </summary>
	Public ReadOnly Property DepartmentCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for DepartmentCode.
	''' </summary>
	Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for DepartmentCode.
	''' </summary>
	Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for DepartmentCode.
	''' </summary>
	Public ReadOnly Property DepartmentCodeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for DepartmentCode.
	''' </summary>
	Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for DepartmentCode.
	''' </summary>
	Public ReadOnly Property DepartmentCodeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Notes starts a group for a free-text field. Its shape is still the standard seven
	''' properties.
	''' </summary>
	Public ReadOnly Property NotesLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Notes uses the same FieldValueTextBox type as the single-line fields. Nothing here sets how
	''' many lines it shows; that is left to the markup.
	''' </summary>
	Public ReadOnly Property Notes() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Notes"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Even the notes field has a required-field validator property. Whether it actually demands
	''' input is up to the control.
	''' </summary>
	Public ReadOnly Property NotesRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' The max-length validator applies to the Notes text the same way it does to short fields.
	''' </summary>
	Public ReadOnly Property NotesTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Notes.
	''' </summary>
	Public ReadOnly Property NotesFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Notes.
	''' </summary>
	Public ReadOnly Property NotesRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Notes.
	''' </summary>
	Public ReadOnly Property NotesCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' MaritalStatus follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property MaritalStatusLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' MaritalStatus is a text box rather than a drop-down. Its allowed values are not restricted
	''' by the type this property returns.
	''' </summary>
	Public ReadOnly Property MaritalStatus() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for MaritalStatus.
	''' </summary>
	Public ReadOnly Property MaritalStatusRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for MaritalStatus.
	''' </summary>
	Public ReadOnly Property MaritalStatusTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for MaritalStatus.
	''' </summary>
	Public ReadOnly Property MaritalStatusFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for MaritalStatus.
	''' </summary>
	Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for MaritalStatus.
	''' </summary>
	Public ReadOnly Property MaritalStatusCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Gender follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property GenderLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Gender is a FieldValueTextBox, the same as MaritalStatus and BloodType next to it.
	''' </summary>
	Public ReadOnly Property Gender() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Gender"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for Gender.
	''' </summary>
	Public ReadOnly Property GenderRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for Gender.
	''' </summary>
	Public ReadOnly Property GenderTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Gender.
	''' </summary>
	Public ReadOnly Property GenderFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Gender.
	''' </summary>
	Public ReadOnly Property GenderRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Gender.
	''' </summary>
	Public ReadOnly Property GenderCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' BloodType follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property BloodTypeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' BloodType is a text box. Code that reads it gets the text box, not a parsed or coded value.
	''' </summary>
	Public ReadOnly Property BloodType() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodType"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for BloodType.
	''' </summary>
	Public ReadOnly Property BloodTypeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for BloodType.
	''' </summary>
	Public ReadOnly Property BloodTypeTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for BloodType.
	''' </summary>
	Public ReadOnly Property BloodTypeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for BloodType.
	''' </summary>
	Public ReadOnly Property BloodTypeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for BloodType.
	''' </summary>
	Public ReadOnly Property BloodTypeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' BirthDate is the third date group, with eight properties ending in BirthDateFvDsHyperLink.
	''' </summary>
	Public ReadOnly Property BirthDateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' BirthDate is a FieldValueTextBox, like the two hire dates. The same caller code can handle
	''' all three date boxes.
	''' </summary>
	Public ReadOnly Property BirthDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Nothing here relates BirthDate to the hire dates. Any rule that links them is not
            ' applied by this class.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for BirthDate.
	''' </summary>
	Public ReadOnly Property BirthDateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for BirthDate, present as on the other date text boxes.
	''' </summary>
	Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for BirthDate.
	''' </summary>
	Public ReadOnly Property BirthDateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for BirthDate.
	''' </summary>
	Public ReadOnly Property BirthDateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for BirthDate.
	''' </summary>
	Public ReadOnly Property BirthDateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' BirthDate is the third date field that carries an FvDsHyperLink. Like the two hire dates,
	''' the hyperlink is found apart from its text box.
	''' </summary>
	Public ReadOnly Property BirthDateFvDsHyperLink() As FvDsHyperLink
        Get
            ' Third and last FvDsHyperLink property. A fourth date field would need its own
            ' hyperlink property with the same ID suffix.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), FvDsHyperLink)
        End Get
	End Property

	''' <summary>
	''' Street begins the address fields. Every one of them is a text box except State.
	''' </summary>
	Public ReadOnly Property StreetLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Street is found by an exact ID. A longer ID such as StreetLabel is a different control.
	''' </summary>
	Public ReadOnly Property Street() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Street"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for Street.
	''' </summary>
	Public ReadOnly Property StreetRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for Street.
	''' </summary>
	Public ReadOnly Property StreetTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Street.
	''' </summary>
	Public ReadOnly Property StreetFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Street.
	''' </summary>
	Public ReadOnly Property StreetRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Street.
	''' </summary>
	Public ReadOnly Property StreetCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Apartment follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property ApartmentLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Apartment is a separate text box from Street, each with its own validators. Nothing here
	''' joins the two.
	''' </summary>
	Public ReadOnly Property Apartment() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for Apartment. It is independent of Street's.
	''' </summary>
	Public ReadOnly Property ApartmentRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for Apartment.
	''' </summary>
	Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Apartment.
	''' </summary>
	Public ReadOnly Property ApartmentFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Apartment.
	''' </summary>
	Public ReadOnly Property ApartmentRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Apartment.
	''' </summary>
	Public ReadOnly Property ApartmentCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' City follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' City is a text box, unlike State, which follows it.
	''' </summary>
	Public ReadOnly Property City() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "City"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for City.
	''' </summary>
	Public ReadOnly Property CityRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for City.
	''' </summary>
	Public ReadOnly Property CityTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for City.
	''' </summary>
	Public ReadOnly Property CityFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for City.
	''' </summary>
	Public ReadOnly Property CityRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for City.
	''' </summary>
	Public ReadOnly Property CityCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' StateLabel is still a Literal. Only the input and the missing max-length validator set the
	''' State group apart.
	''' </summary>
	Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' State is a FieldValueDropDown, not a FieldValueTextBox like the other inputs. If the markup
	''' holds a text box under this ID, this property throws InvalidCastException on first access.
	''' Code that reads State must use drop-down members.
	''' </summary>
	Public ReadOnly Property State() As Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The cast goes to FieldValueDropDown, the only drop-down type among this class's
            ' properties.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "State"), Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
	End Property

	''' <summary>
	''' State has no TextBoxMaxLengthValidator property, because its input is a drop-down. Any code
	''' that expects one max-length validator per field must skip State.
	''' </summary>
	Public ReadOnly Property StateRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Without a max-length validator, State's group has six properties: the label, the drop-down
	''' and four validators.
	''' </summary>
	Public ReadOnly Property StateFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for State, found under the same suffix pattern as every other
	''' field.
	''' </summary>
	Public ReadOnly Property StateRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for State. It closes the six-property group.
	''' </summary>
	Public ReadOnly Property StateCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Country returns to the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property CountryLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Country is a text box even though State beside it is a drop-down, so Country keeps its own
	''' max-length validator.
	''' </summary>
	Public ReadOnly Property Country() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Country"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for Country.
	''' </summary>
	Public ReadOnly Property CountryRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Country's max-length validator exists, while State's has no counterpart. Code that loops
	''' over the address fields must allow for that gap.
	''' </summary>
	Public ReadOnly Property CountryTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Country.
	''' </summary>
	Public ReadOnly Property CountryFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Country.
	''' </summary>
	Public ReadOnly Property CountryRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Country.
	''' </summary>
	Public ReadOnly Property CountryCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' Zip follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' Zip is a text box, so the postal code reaches callers as whatever the box holds. This class
	''' does no numeric conversion.
	''' </summary>
	Public ReadOnly Property Zip() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "Zip"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for Zip.
	''' </summary>
	Public ReadOnly Property ZipRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for Zip.
	''' </summary>
	Public ReadOnly Property ZipTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for Zip.
	''' </summary>
	Public ReadOnly Property ZipFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for Zip.
	''' </summary>
	Public ReadOnly Property ZipRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for Zip.
	''' </summary>
	Public ReadOnly Property ZipCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' OfficePhone begins the phone fields. Each has the standard seven properties.
	''' </summary>
	Public ReadOnly Property OfficePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' OfficePhone is a text box, like every phone field here.
	''' </summary>
	Public ReadOnly Property OfficePhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for OfficePhone.
	''' </summary>
	Public ReadOnly Property OfficePhoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for OfficePhone.
	''' </summary>
	Public ReadOnly Property OfficePhoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for OfficePhone.
	''' </summary>
	Public ReadOnly Property OfficePhoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for OfficePhone.
	''' </summary>
	Public ReadOnly Property OfficePhoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for OfficePhone.
	''' </summary>
	Public ReadOnly Property OfficePhoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' PhoneExt gets its own full group rather than sharing OfficePhone's validators.
	''' </summary>
	Public ReadOnly Property PhoneExtLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' PhoneExt is a separate text box. Nothing in this class combines it with OfficePhone.
	''' </summary>
	Public ReadOnly Property PhoneExt() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExt"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for PhoneExt. It is independent of OfficePhone's, so one may be
	''' required without the other.
	''' </summary>
	Public ReadOnly Property PhoneExtRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for PhoneExt.
	''' </summary>
	Public ReadOnly Property PhoneExtTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for PhoneExt.
	''' </summary>
	Public ReadOnly Property PhoneExtFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for PhoneExt.
	''' </summary>
	Public ReadOnly Property PhoneExtRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for PhoneExt.
	''' </summary>
	Public ReadOnly Property PhoneExtCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' HomePhone follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property HomePhoneLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' HomePhone is a text box with no link to the other phone fields in this class.
	''' </summary>
	Public ReadOnly Property HomePhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for HomePhone.
	''' </summary>
	Public ReadOnly Property HomePhoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for HomePhone.
	''' </summary>
	Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for HomePhone.
	''' </summary>
	Public ReadOnly Property HomePhoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for HomePhone.
	''' </summary>
	Public ReadOnly Property HomePhoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for HomePhone.
	''' </summary>
	Public ReadOnly Property HomePhoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' CellPhone follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property CellPhoneLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' CellPhone is a text box, typed the same as HomePhone and OfficePhone.
	''' </summary>
	Public ReadOnly Property CellPhone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for CellPhone.
	''' </summary>
	Public ReadOnly Property CellPhoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for CellPhone.
	''' </summary>
	Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for CellPhone.
	''' </summary>
	Public ReadOnly Property CellPhoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for CellPhone.
	''' </summary>
	Public ReadOnly Property CellPhoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for CellPhone.
	''' </summary>
	Public ReadOnly Property CellPhoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' EMail follows the standard seven-property layout. The capital M must match the markup's ID
	''' exactly.
	''' </summary>
	Public ReadOnly Property EMailLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' EMail has no dedicated format-validator property. Any address check has to come from one of
	''' the five validator kinds every text field gets.
	''' </summary>
	Public ReadOnly Property EMail() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMail"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for EMail.
	''' </summary>
	Public ReadOnly Property EMailRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for EMail.
	''' </summary>
	Public ReadOnly Property EMailTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' The field-value validator is the likeliest place for an EMail format rule. This class does
	''' not set one.
	''' </summary>
	Public ReadOnly Property EMailFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for EMail.
	''' </summary>
	Public ReadOnly Property EMailRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for EMail.
	''' </summary>
	Public ReadOnly Property EMailCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' EmergencyContactName begins the emergency fields. Each has the standard seven properties.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' EmergencyContactName is a text box, separate from FullName and its validators.
	''' </summary>
	Public ReadOnly Property EmergencyContactName() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactName"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for EmergencyContactName.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for EmergencyContactName.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for EmergencyContactName.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for EmergencyContactName.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for EmergencyContactName.
	''' </summary>
	Public ReadOnly Property EmergencyContactNameCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' EmergencyPhone1 and EmergencyPhone2 differ only by their final digit. Swapping that digit in
	''' any string here returns the other phone's control, of the same type, with no error.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1Label() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' EmergencyPhone1 is a text box, typed the same as EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for EmergencyPhone1. It is independent of EmergencyPhone2's, so the
	''' two can differ in whether they are required.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for EmergencyPhone1.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for EmergencyPhone1.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for EmergencyPhone1.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for EmergencyPhone1.
	''' </summary>
	Public ReadOnly Property EmergencyPhone1CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' EmergencyPhone2 mirrors EmergencyPhone1's seven properties, with 2 in place of 1 in every
	''' ID.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2Label() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2Label"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' EmergencyPhone2 is a separate text box. Nothing here requires it to differ from
	''' EmergencyPhone1.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2RequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2RequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2TextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2TextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2FieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2FieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2RecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2RecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for EmergencyPhone2.
	''' </summary>
	Public ReadOnly Property EmergencyPhone2CustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2CustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' EmergencyNote follows the standard seven-property layout. It is distinct from Notes.
	''' </summary>
	Public ReadOnly Property EmergencyNoteLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' EmergencyNote and Notes are separate text boxes with separate IDs. Renaming one does not
	''' affect the other.
	''' </summary>
	Public ReadOnly Property EmergencyNote() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNote"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for EmergencyNote.
	''' </summary>
	Public ReadOnly Property EmergencyNoteRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for EmergencyNote.
	''' </summary>
	Public ReadOnly Property EmergencyNoteTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for EmergencyNote.
	''' </summary>
	Public ReadOnly Property EmergencyNoteFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for EmergencyNote.
	''' </summary>
	Public ReadOnly Property EmergencyNoteRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for EmergencyNote.
	''' </summary>
	Public ReadOnly Property EmergencyNoteCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' MedicalInformation follows the standard seven-property layout.
	''' </summary>
	Public ReadOnly Property MedicalInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' MedicalInformation is a text box of the same type as Notes. Its line count and size are left
	''' to the markup.
	''' </summary>
	Public ReadOnly Property MedicalInformation() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformation"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for MedicalInformation.
	''' </summary>
	Public ReadOnly Property MedicalInformationRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for MedicalInformation.
	''' </summary>
	Public ReadOnly Property MedicalInformationTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for MedicalInformation.
	''' </summary>
	Public ReadOnly Property MedicalInformationFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for MedicalInformation.
	''' </summary>
	Public ReadOnly Property MedicalInformationRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	''' <summary>
	''' Plain custom validator for MedicalInformation.
	''' </summary>
	Public ReadOnly Property MedicalInformationCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

	''' <summary>
	''' OtherInformation is the last field group, with the standard seven properties.
	''' </summary>
	Public ReadOnly Property OtherInformationLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
        End Get
	End Property

	''' <summary>
	''' OtherInformation is a text box like the other free-text fields.
	''' </summary>
	Public ReadOnly Property OtherInformation() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
	End Property

	''' <summary>
	''' Required-field validator for OtherInformation.
	''' </summary>
	Public ReadOnly Property OtherInformationRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
	End Property

	''' <summary>
	''' Max-length validator for OtherInformation.
	''' </summary>
	Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
	End Property

	''' <summary>
	''' Field-value validator for OtherInformation.
	''' </summary>
	Public ReadOnly Property OtherInformationFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
	End Property

	''' <summary>
	''' Record-level custom validator for OtherInformation.
	''' </summary>
	Public ReadOnly Property OtherInformationRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
	End Property

	Public ReadOnly Property OtherInformationCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The last lookup property. A new field added after it needs its full set of
            ' properties, whose IDs must match the markup.
            Return CType(Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
	End Property

#End Region

  
#Region "Public Methods"

	''' <summary>
	''' GetRecord narrows GetRecordData to EmployeeRecord and passes readWrite through unchanged. A
	''' record of any other type makes CType throw InvalidCastException, while Nothing comes back as
	''' Nothing, so callers must handle a missing record. The method is declared Overloads, so a
	''' call through a base-class reference reaches the base member, not this one.
	''' </summary>
	Public Overloads Function GetRecord(ByVal readWrite As Boolean) As EmployeeRecord
		' Every call goes back to GetRecordData, and this method keeps no copy of the record. Code
		' that needs the record several times in one step should hold the result in a local.
		Return CType(Me.GetRecordData(readWrite), EmployeeRecord)
	End Function

    ''' <summary>
    ''' This property hides the inherited Page with a BasePage-typed version. The cast throws
    ''' InvalidCastException when the hosting page does not derive from BasePage, and a Nothing from
    ''' MyBase.Page is returned as Nothing. Because it is declared Shadows, code that holds this
    ''' control through a base type still gets the inherited, untyped property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' MyBase.Page is read on every access. Before this control is added to a page, it is
            ' Nothing, and so is the result.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


#End Region

End Class

End Namespace
