#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic

Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports ZenvoVo.Business
Imports ZenvoVo.UI
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils

#End Region


Namespace UI.Controls.AddRecruitingJobPage

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' One row of the applicant table. The class keeps no fields of its own. Every property below
    ''' looks up its control by a string ID each time it is read. PersistChildren(True) keeps the
    ''' content declared in markup as real child controls, and those children are what the lookups
    ''' search.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>")> _
    Public Class ApplicantTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' This call runs inside the constructor, so it happens before any child control from the
        ''' markup can be added to the row. Code placed in AddSpecialEventHookUps therefore cannot
        ''' use the lookup properties: at this point there are no children for them to find.
        ''' </summary>
        Public Sub New()
            ' Visual Basic runs the implicit MyBase.New() of BaseApplicationRecordControl before
            ' this statement. The base part of the row is therefore already initialized when the
            ' hook-up method runs. Only the markup children are still absent at this point.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty. The method is public but not Overridable, so a derived class can only
        ''' shadow it. The constructor call above always binds to this version, not to a shadowing
        ''' one.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The selection radio button for this row. It is found by ID like every other child here.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' Each property in this class walks the control tree again on every read, starting
                ' from Me, and caches nothing. The class has 176 such properties: 27 text fields
                ' with six lookups each (162), two drop-downs with five each (10), three links and
                ' this selection button. Touching each once means 176 separate searches, so keep a
                ' result in a local variable when a method needs it more than once.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' The text ID must match the control ID in the markup exactly. Renaming the property does
        ''' not change the string it searches for. If a control is found under this ID but has
        ''' another type, CType throws InvalidCastException. If the lookup yields Nothing, the
        ''' property returns Nothing.
        ''' </summary>
        Public ReadOnly Property ApplicantNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Every property in this class passes its own name as the search ID. ApplicantNo
                ' searches for "ApplicantNo", and ApplicantNoCustomValidator searches for
                ' "ApplicantNoCustomValidator". Keeping that match lets a reader go from a
                ' property name straight to the control with the same ID in the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each text field has five validator lookups: required, max length, field value,
        ''' record-control custom and plain custom. They are five distinct controls found under five
        ''' IDs, so changing the settings of one leaves the other four as they are.
        ''' </summary>
        Public ReadOnly Property ApplicantNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Both System.Web.UI.WebControls and BaseClasses.Web.UI.WebControls are imported,
                ' and the standard namespace also has a RequiredFieldValidator. Spelling out the
                ' full BaseClasses name keeps the return type unambiguous. The same holds for
                ' CustomValidator in every group below.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Only text box fields have a TextBoxMaxLengthValidator lookup. The two drop-down fields,
        ''' RecruiterCode and State, have none, so code that builds these IDs from a field name must
        ''' not expect the MaxLength one for those two.
        ''' </summary>
        Public ReadOnly Property ApplicantNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' No length is set or read here. The limit is whatever the matching control
                ' declares in markup. Changing it means editing the markup or setting it on the
                ' object this property returns.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The property has no setter, so callers cannot swap in another validator object. They can
        ''' only change the settings of the control the search returns.
        ''' </summary>
        Public ReadOnly Property ApplicantNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Two reads in a row run two full searches from Me. While the control tree stays
                ' unchanged, both reads find the same object, but the search work is done twice.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The RecordControlCustomValidator and the plain CustomValidator are typed differently. A
        ''' control declared with one type but looked up through the other property's ID fails the
        ''' cast.
        ''' </summary>
        Public ReadOnly Property ApplicantNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Option Strict On forbids an implicit narrowing from Object to a typed property,
                ' so every lookup wraps the search in CType. CType also performs the runtime type
                ' check that raises the cast error for a mismatched control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The CustomValidator here is the BaseClasses type, not the standard ASP.NET one. A
        ''' control placed in markup under this ID has to be that type, or one derived from it, for
        ''' the cast to succeed.
        ''' </summary>
        Public ReadOnly Property ApplicantNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Nothing is cached, so the next read searches again from Me. It sees the tree as
                ' it is at that moment, not as it was at an earlier read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FullName is a field-value text box like ApplicantNo. Its validators follow in the same
        ''' order: required, max length, field value, record-control custom and plain custom.
        ''' </summary>
        Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Callers should test the result before use. If the lookup yields Nothing, any
                ' member access on the result throws NullReferenceException in the caller, not
                ' here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Whether a blank FullName is rejected depends on this validator's own settings in markup.
        ''' This class neither enables nor disables it.
        ''' </summary>
        Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The max-length validator is a different object from the text box it checks.
                ' Reading FullName and reading this property are two separate searches that return
                ' two separate controls.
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
                ' A RecordControlCustomValidator is found by the same ID-based search as the other
                ' validators. Its type alone is what separates it from the plain CustomValidator
                ' two lookups later.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Reference is an ordinary text field here, not a link or lookup. It has the same group of
        ''' six members as ApplicantNo.
        ''' </summary>
        Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The ID is only a string literal, so the compiler cannot catch a mismatch. If the
                ' markup ID is renamed to anything other than "ReferenceRequiredFieldValidator",
                ' this property stops finding it, and the failure only shows when the page runs.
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
                ' The field-value validator for Reference is found independently of the text box.
                ' Removing the box from markup does not stop this lookup from finding the
                ' validator, if the validator is still declared.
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
                ' This closes the Reference group. The three text fields so far account for 3 × 6
                ' = 18 of the 162 text-group properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecruiterCode is a FieldValueDropDown, not a text box. Its group therefore has four
        ''' validators and no max-length lookup, plus the link property below.
        ''' </summary>
        Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast targets FieldValueDropDown. If the RecruiterCode control in markup
                ' becomes a text box, this read throws InvalidCastException instead of returning a
                ' control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' The RecruiterCode group has six properties: the drop-down, four validators and the link.
        ''' A text field also has six: its box and five validators. The totals match, but the
        ''' members differ.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Code that loops over the validator suffixes for every field has to skip the
                ' max-length suffix here. The four suffixes that do exist for a drop-down are
                ' required, field value, record-control custom and plain custom.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Like every lookup, this one goes through the base helper with Me as the root.
                ' The search therefore covers only this row's subtree, not other rows of the
                ' applicant table.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' RecruiterCode has no FvDsHyperLink; its only link is the FvLlsHyperLink below.
                ' Code that expects an FvDsHyperLink for each field finds one only for Date1 and
                ' BirthDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This link type comes from this namespace, not from BaseClasses. A control of any other
        ''' type stored under this ID fails the cast.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                ' The link's ID follows the same rule as the validators: the field name followed
                ' by the link type's name, here "RecruiterCode" + "FvLlsHyperLink".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' From here on the text field groups follow the same six-lookup pattern as ApplicantNo.
        ''' Only RecruiterCode and State differ.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' DepartmentCode is a text box even though RecruiterCode just before it is a
                ' drop-down. Code that handles the two together must cast this one to
                ' FieldValueTextBox, not FieldValueDropDown.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Each field's required validator is its own control. Making DepartmentCode
                ' mandatory touches only this object, not the RecruiterCode validator above.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' DepartmentCode is a text field, so it has a max-length lookup. The drop-down
                ' before it has none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The result has no reference back to the DepartmentCode text box. Any link
                ' between validator and box comes from how the markup declares them, not from this
                ' class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Date1 is exposed only as a FieldValueTextBox. Nothing in this class gives it a date type
        ''' or a date format; the value is text like the other fields.
        ''' </summary>
        Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID "Date1" ends in a digit and must appear in markup exactly as written
                ' here. A control with the ID "Date" would not be found.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Date1 has a max-length lookup like every other text field. Whatever length limit
                ' the markup sets applies to the raw text, before any conversion to a date
                ' elsewhere.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The record-control custom validator for Date1 is where a date check could be
                ' attached. This class only hands the control back and adds no handler to it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Date1 and BirthDate each have their own link of this same type, found under separate
        ''' IDs. One link control does not serve both fields.
        ''' </summary>
        Public ReadOnly Property Date1FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' This link has the same type as BirthDateFvDsHyperLink. After each is fetched by
                ' its own ID, code can hold either one in a variable of type
                ' GalveTor.UI.FvDsHyperLink.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Objective follows the plain text-field pattern, with no link or drop-down
                ' attached. Its six lookups mirror those of ApplicantNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ObjectiveRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ObjectiveTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Two different fields can both have a max-length validator only because their IDs
                ' differ by the field-name prefix. "ObjectiveTextBoxMaxLengthValidator" and
                ' "FullNameTextBoxMaxLengthValidator" never collide.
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
                ' The return type fixes what callers can do with the result without a further
                ' cast. Members that exist only on a derived validator type need another explicit
                ' conversion.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ObjectiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' SocialSecurityNo is exposed as a plain FieldValueTextBox. This class applies no
                ' format, masking or character rule to its text; any such rule lives in its
                ' validators or outside this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The max-length check is the only lookup in this group whose name refers to text
                ' length. The other four validators carry no length meaning by their type names.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The reads within a group are independent of each other. Fetching this validator
                ' does not fetch the text box or the other validators of SocialSecurityNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' DriverLicenseNo is another six-lookup text field. It is the eighth text field in
                ' declaration order, after ApplicantNo, FullName, Reference, DepartmentCode,
                ' Date1, Objective and SocialSecurityNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' A missing control under this ID does not stop the rest of the row from working.
                ' Only code that reads this property and uses the result without checking is
                ' affected.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Every validator property returns the validator object itself, not a validity
                ' result. Checking whether input passed is left to the validator or to the base
                ' record control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property HealthCareNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' HealthCareNo is a text box like DriverLicenseNo. Nothing here ties the two
                ' fields together or checks one against the other.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The limit for HealthCareNo is independent of every other field's limit, because
                ' each text field has its own TextBoxMaxLengthValidator control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The same search helper serves text boxes, drop-downs, links, validators and the
                ' radio button. Only the CType target differs between the 176 properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' GroupCode is a text box, not a drop-down like RecruiterCode, so its value is
                ' typed text rather than a choice from a list of items.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property GroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' A field with no limit declared in markup still has this lookup. The property
                ' exists whether or not the control it searches for sets a length.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' If two controls in the row's subtree ever share this ID, which one is returned
                ' depends on the search order of FindControlRecursively, not on this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' MaritalStatus is typed as a FieldValueTextBox, so any value is free text here.
                ' No list of allowed values is enforced by this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' MaritalStatus is text, so it gets a length check. RecruiterCode and State are
                ' drop-downs and get none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' This validator has the RecordControlCustomValidator type. A control of the plain
                ' CustomValidator type declared under this ID fails the cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Gender is another free-text box. Like MaritalStatus, any restriction of its
                ' values has to come from the validators around it, not from this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property GenderTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The max-length validator for Gender is found separately. Reading Gender and
                ' reading this property run two searches over the same row.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Gender's record-control custom validator is independent of MaritalStatus's, even
                ' though both sit next to each other and have the same type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property BloodType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' BloodType is a text box with the full group of six. It is the thirteenth text
                ' field.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property BloodTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property BloodTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The length check applies to the raw text typed into BloodType. The property does
                ' not trim or normalize that text before any validator sees it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property BloodTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property BloodTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The record-control custom validator for BloodType has the same type and lookup
                ' as the other fields'. Only its ID differs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property BloodTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' After BloodType, thirteen text fields and one drop-down have been declared: 13 ×
                ' 6 + 6 = 84 properties so far, not counting the selection button.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' BirthDate, like Date1, is a text box with a max-length validator. Its text is not
        ''' converted to a date anywhere in this class.
        ''' </summary>
        Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' BirthDate is the fourteenth text field. Its group is followed by the row's
                ' second FvDsHyperLink, which makes seven properties for this field.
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
                ' The max-length check for BirthDate works on its text, the same way as for Date1.
                ' Both date-named fields are text boxes.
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
                ' The record-control custom validator for BirthDate is found by its own ID. It is
                ' separate from the Date1 validator of the same type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the second FvDsHyperLink in the row. It is looked up separately from
        ''' Date1FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property BirthDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Street begins the address fields: Street, Apartment, City, State, Country and
                ' Zip. Of these six, only State is a drop-down.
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
                ' Each address text field has its own length validator. There is no shared
                ' address-level length check here.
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
                ' The record-control custom validator for Street is a separate control. Any rule
                ' that spans several address fields would need to be wired up outside this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Apartment is looked up like Street. An empty Apartment is rejected only if its
                ' required validator is configured to reject it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Apartment's length limit comes only from the validator found here, not from
                ' Street's.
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
                ' The custom validators of Apartment are reached only through these two
                ' properties. No method in this class calls them.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' City is the third address field and, like Street and Apartment, a text box. It
                ' is not a drop-down like the State field after it.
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
                ' The max-length lookup exists for City because it is a text box. The State field
                ' after it has none.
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
                ' The City group ends with two custom validators of different types. Each is found
                ' under its own ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' State is the second drop-down field. Like RecruiterCode, it has four validators and no
        ''' TextBoxMaxLengthValidator, but unlike RecruiterCode it has no link property.
        ''' </summary>
        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' State's required validator is the last of the 29 required validators: 27 for
                ' text fields and 2 for drop-downs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' State's group has five lookups: the drop-down and four validators. That is one
                ' fewer than RecruiterCode, which also has a link.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The record-control custom validator for State has the same type as for text
                ' fields. The drop-down itself changes only the type of the field control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' With State done, both drop-downs have been declared. Their groups total 6 + 5 =
                ' 11 properties. The 10 in the count near the top leaves out the link, which is
                ' counted with the other links.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Country is a plain text box, not a drop-down like State. It has the full six-lookup
        ''' group, including a max-length check.
        ''' </summary>
        Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Country's required validator is separate from State's. The two can be set
                ' independently even though they sit next to each other.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Country is a text box, so unlike State it has a length limit that can be set in
                ' markup.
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
                ' Country's record-control custom validator follows the same lookup pattern as the
                ' other text fields.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Zip is a text box, so postal codes of any format arrive as plain text. No
                ' numeric conversion happens in this class.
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
                ' Zip is the nineteenth text field, and its max-length validator is the nineteenth
                ' of 27 such lookups.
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
                ' The Zip validators have no links to the State or Country controls. Any
                ' cross-field rule has to be written elsewhere.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property OfficePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' OfficePhone begins the phone fields: OfficePhone, PhoneExt, HomePhone and
                ' CellPhone. All four are text boxes with six lookups each, which is 24
                ' properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' OfficePhone's length limit and PhoneExt's are independent, so the extension can
                ' be given a shorter limit in markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Phone numbers are not parsed here. Any format rule would belong to a validator
                ' such as this one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneExt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' PhoneExt is held apart from OfficePhone. Putting the two together into one
                ' number, if needed, is left to the caller.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExt"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PhoneExtRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneExtTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' PhoneExt's max-length validator is found separately from OfficePhone's, even
                ' though the two fields sit side by side.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneExtFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneExtRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The PhoneExt validators can be turned on or off without touching the OfficePhone
                ' ones.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneExtCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' HomePhone is the third phone text box. It follows the same six-lookup pattern.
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
                ' HomePhone and CellPhone each keep their own length limit.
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
                ' The HomePhone record-control custom validator is a separate object. Settings on
                ' it do not spread to CellPhone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' CellPhone is the last phone field, making four phone groups of six, or 24
                ' properties.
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
                ' CellPhone's max-length validator is independent of the other three phone fields.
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
                ' Adding a CellPhone rule means configuring this validator. The property only
                ' returns it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID "EMail" uses that exact capitalization in the string passed to the
                ' search. It must be spelled the same way in markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The e-mail limit comes from this validator alone. No pattern check for an
                ' address is shown here.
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
                ' An address format check would have to live in a validator such as this one. This
                ' class attaches nothing to it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' PersonalWebPage is plain text. This class performs no URL parsing on it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The web-page length limit is set on this validator, separately from EMail's.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Any rule about link format would attach to this validator or to the plain custom
                ' validator below.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' MedicalInformation is an ordinary text box. This class gives it no different
                ' handling from the other fields.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' MedicalInformation's max-length validator is independent of OtherInformation's,
                ' which comes next.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The MedicalInformation custom validators are two distinct controls of two
                ' different types.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' OtherInformation closes the field list: 27 text fields and 2 drop-downs, 29
                ' fields in all. Across them there are 27 × 5 + 2 × 4 = 143 validator properties.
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
                ' OtherInformation is the twenty-seventh and last field with a max-length lookup.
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
                ' This and the lookup after it are the last two of the 58 custom-validator
                ' properties. Each of the 29 fields has one record-control custom validator and
                ' one plain custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This is the last of the 176 lookups. Nothing after it adds a child control, so
                ' the set of IDs the row expects ends here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This typed overload sits beside the base record access. The object from GetRecordData is
        ''' cast to ApplicantRecord, so a record of any other type raises InvalidCastException. A
        ''' Nothing result passes through as Nothing, and readWrite is forwarded unchanged.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
            ' Overloads keeps the base GetRecord overloads visible alongside this typed one.
            ' readWrite goes unchanged to GetRecordData, and the cast is the only work done here
            ' before the record is returned.
            Return CType(MyBase.GetRecordData(readWrite), ZenvoVo.Business.ApplicantRecord)
        End Function

        ''' <summary>
        ''' Shadows hides the base Page only when the caller's reference is typed as this class. A
        ''' reference typed as Control, or as the base record control, still gets the untyped base
        ''' Page. If the hosting page does not derive from BasePage, the cast throws
        ''' InvalidCastException. Before the row is added to a page, MyBase.Page is Nothing, and so
        ''' is the result.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' MyBase.Page is read on each access and not stored. Moving the row to another
                ' page changes what this returns.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class
#End Region

#Region "Section 2: Do customization in this section."



#End Region

End Namespace
