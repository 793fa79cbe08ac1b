Imports Microsoft.VisualBasic
Imports System
Imports BaseClasses.Data
Imports ZenvoVo.Business
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.ComponentModel

Namespace UI.Controls.EditRecruitingJobPage

#Region "Section 1: Do not modify this section."

    '<summary>
    'This is a Record Control which is used to display and edit Applicant records
    'in a row of the applicant table.
    '</summary>
    <ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>"), _
     Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     PersistChildren(True)> _
    Public Class ApplicantTableControlRecordControl
    
        Inherits BaseApplicationRecordControl

#Region "Construction"
        
        ''' <summary>
        ''' The class keeps no fields of its own. Every accessor below reads live from the child
        ''' controls of this row, so the values always reflect the current control tree. The hookup
        ''' call runs inside the constructor, before the page or a template has added any child
        ''' controls. Lookups by name from here would therefore find nothing yet.
        ''' </summary>
        Public Sub New()
            ' Call the function which adds special event hookups not normally handled
            ' by the ASP environment. This keeps the code cleaner in a single spot for 
            ' readability purposes.
            AddSpecialEventHookUps() 
        End Sub
        
        ''' <summary>
        ''' Adds Special Event HookUps Code
        ''' This code hooks buttons, validators, etc to methods
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

            
        End Sub
        
#End Region

#Region "Public Properties"
    
        ''' <summary>
        ''' Every accessor in this region searches the controls below this row by ID on each read
        ''' and caches nothing. A method that uses the same control several times should hold it in
        ''' a local. The ID string must match the ID in the page markup. Renaming only one side
        ''' breaks just that accessor and leaves the rest working.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' CType passes Nothing through, so when the lookup yields nothing the property
                ' returns Nothing and the caller must check. If a control is found under this ID
                ' but is of another type, CType throws InvalidCastException instead.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property
        
        ''' <summary>
        ''' The edit and view buttons share one type. If their IDs were swapped, the cast would
        ''' still succeed and hand back the other button with no error.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' The type carries its full BaseClasses.Web.UI.WebControls path because
                ' System.Web.UI.WebControls is imported at the top and defines its own
                ' ImageButton. Writing the bare name here would resolve through that import. Both
                ' the cast target and the type this property gives callers would then change to
                ' the System.Web class, and the compiler would not flag it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property
        
        ''' <summary>
        ''' The search is rooted at Me, so each row resolves its own radio button and never one that
        ''' sits in a different row of the table.
        ''' </summary>
        Public ReadOnly Property ApplicantRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' The key is a plain string literal, so a misspelled ID still compiles. The
                ' mistake shows only at run time, when the lookup under that key finds no control,
                ' or finds a different control whose type then decides whether the cast throws.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
        
        ''' <summary>
        ''' ApplicantNo starts the pattern used by every text field here: the input plus five
        ''' validators with the same prefix. These are required, max length, field value,
        ''' record-control custom and plain custom. A new text field that follows the pattern needs
        ''' all six accessors and six matching markup IDs.
        ''' </summary>
        Public ReadOnly Property ApplicantNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' From here on, each key is either the exact property name or a field prefix
                ' joined to a validator or link suffix. Renaming a property alone leaves its
                ' lookup working, because the string is untouched. Editing the string alone makes
                ' that one accessor miss its control or reach another one. Callers see the first
                ' change at compile time and the second only at run time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' A validator key is the field prefix followed by the validator kind. For example,
        ''' "ApplicantNo" plus "RequiredFieldValidator" gives "ApplicantNoRequiredFieldValidator".
        ''' This class ties a validator to its input only through that shared prefix. Nothing else
        ''' here links the two controls.
        ''' </summary>
        Public ReadOnly Property ApplicantNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' RequiredFieldValidator also exists in the imported System.Web.UI.WebControls
                ' namespace. The full BaseClasses path is what decides which type the cast checks
                ' and which type callers receive. The same holds for every required-field accessor
                ' below.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Only fields held in a FieldValueTextBox have a max-length accessor here. Moving a field
        ''' between text box and drop-down therefore means adding or removing this accessor, and
        ''' changing the input's cast type.
        ''' </summary>
        Public ReadOnly Property ApplicantNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key follows the same rule: "ApplicantNo" plus "TextBoxMaxLengthValidator".
                ' For Zip the same concatenation gives "ZipTextBoxMaxLengthValidator", so the
                ' suffix, not the field, decides which kind of validator comes back.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The field-value, required and both custom-validator suffixes appear for every input
        ''' field in this class, the two drop-downs included. Code that walks all fields can rely on
        ''' those four kinds, but not on the max-length kind.
        ''' </summary>
        Public ReadOnly Property ApplicantNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are separate types under separate IDs.
        ''' Each accessor casts to its own type, so changing the validator type in markup makes that
        ''' accessor throw.
        ''' </summary>
        Public ReadOnly Property ApplicantNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The two custom validator keys differ only by the "RecordControl" infix, as in
                ' "ApplicantNoRecordControlCustomValidator" against "ApplicantNoCustomValidator".
                ' If that infix were dropped from this string, the lookup would reach the other
                ' validator. This cast would then reject it at run time instead of at compile
                ' time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The two custom validator accessors do not depend on each other. A row may carry one of
        ''' them in markup and not the other, so each result needs its own check before any member
        ''' is used.
        ''' </summary>
        Public ReadOnly Property ApplicantNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Like ImageButton and RequiredFieldValidator above, CustomValidator has a
                ' namesake in the imported System.Web.UI.WebControls namespace. The qualified name
                ' keeps this property typed to the BaseClasses validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' FullName is held in a single text box under the prefix "FullName". This class has no
        ''' separate name parts, so it neither splits nor joins the name.
        ''' </summary>
        Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor only hands back the validator control. Nothing in this class runs
        ''' validation, reads a validator's result or sets any validator property. Whether an empty
        ''' FullName is refused is therefore not decided by code in this row.
        ''' </summary>
        Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' This class never trims, pads or shortens the text in FullName. Any limit on its length
        ''' is applied through the validator returned here, not by code in this row.
        ''' </summary>
        Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' No accessor here returns a field's validators as a group. Code that must change every
        ''' check on FullName has to read each of its five validator properties in turn; a drop-down
        ''' field has four.
        ''' </summary>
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
        
        ''' <summary>
        ''' Every group keeps the same order: required, max length, field value, record-control
        ''' custom, then custom, with the drop-down groups skipping max length. Keeping new groups
        ''' in that order makes a missing accessor easy to spot.
        ''' </summary>
        Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' "Reference" is a short, common key. If more than one control under this row carries that
        ''' ID, FindControlRecursively decides which one comes back. This class takes whatever that
        ''' call returns and checks only its type, through the cast.
        ''' </summary>
        Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' When this lookup yields Nothing, the failure does not happen here. Code such as
                ' Reference.Text raises a NullReferenceException at the member access, so test the
                ' result first when the markup may omit the control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' Every required-field accessor is identical apart from its prefix, and no shared helper
        ''' builds them. A change to how one is looked up, such as a different root or lookup call,
        ''' must be repeated by hand in each of them.
        ''' </summary>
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
        
        ''' <summary>
        ''' The cast accepts only a BaseClasses FieldValueValidator or a type derived from it. A
        ''' validator of some other class placed under "ReferenceFieldValueValidator" makes this
        ''' property throw InvalidCastException when it is read.
        ''' </summary>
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
        
        ''' <summary>
        ''' When a group is copied for a new field, every key string in it must get the new prefix.
        ''' One key left as "ReferenceCustomValidator" would pass its cast and quietly return
        ''' Reference's validator instead of the new field's.
        ''' </summary>
        Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' RecruiterCode is a drop-down, so its group has no TextBoxMaxLengthValidator accessor.
        ''' Code that walks every field's max-length validator must skip this field and State.
        ''' </summary>
        Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast expects FieldValueDropDown. If the markup turned RecruiterCode into a
                ' text box, this accessor would throw when read. Its validator accessors would
                ' still resolve, because each one does its own cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
        
        ''' <summary>
        ''' For the drop-down, the required-field accessor has the same type as for the text boxes.
        ''' Code that handles validators generically does not need to know which kind of input sits
        ''' beside them.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The RecruiterCode group has four validator accessors: required, field value,
        ''' record-control custom and custom. They appear in the same order as in the text-box
        ''' groups.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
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
                ' A type mismatch in any one accessor throws only when that property is read. A
                ' wrong control type under "RecruiterCodeCustomValidator" would therefore go
                ' unnoticed until some code touches this property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Only RecruiterCode has an FvLlsHyperLink. Its type comes from this page's own control
        ''' namespace, not from BaseClasses, so the cast depends on that class staying in
        ''' ZenvoVo.UI.Controls.EditRecruitingJobPage.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
            Get
                ' Among the control accessors, only the three link properties cast to GalveTor.UI
                ' types rather than BaseClasses ones. This file therefore compiles only where that
                ' namespace is reachable. The key follows the prefix rule: "RecruiterCode" plus
                ' "FvLlsHyperLink".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' DepartmentCode is a text box, unlike RecruiterCode, so it has the full five-validator
        ''' set including max length.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' DepartmentCode is a free-text box, so this class does not compare the entered
                ' code with any list of known codes. RecruiterCode is a drop-down, so the two code
                ' fields need different handling despite their similar names.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' The required-field validator has the same type for DepartmentCode's text box as for
        ''' RecruiterCode's drop-down. Only the input accessor and the presence of a max-length
        ''' accessor show which kind of control a field uses.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The validator and input accessors are read separately. A row may have the
                ' validator but not the input, or the reverse, so finding one of them tells
                ' nothing about the other.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Date1 is a FieldValueTextBox, so its value travels as text. Its max-length validator
        ''' limits the number of characters, not the range of the value.
        ''' </summary>
        Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' This returns the control, not a date. This class does no parsing of Date1's text
                ' into a date value and no handling of an empty or badly formed entry.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Each return type is the concrete BaseClasses class. Callers can use the
                ' validator's own members directly without casting again, and the cast cost is
                ' paid once, here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Only Date1 and BirthDate have an FvDsHyperLink. Like the other link accessors, this cast
        ''' expects the page-local type.
        ''' </summary>
        Public ReadOnly Property Date1FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' The link key is "Date1" plus "FvDsHyperLink". BirthDate reuses this suffix and
                ' type, while RecruiterCode uses FvLlsHyperLink. Moving a link between fields
                ' therefore means changing the cast type as well as the key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Objective has the same six accessors as the other text fields. Nothing in this class
        ''' marks it as longer or multi-line, so any such difference is not expressed in this class.
        ''' </summary>
        Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property ObjectiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' There is no Set accessor, so callers cannot swap in another validator object
                ' through this property. A replacement has to be made in the control tree, and it
                ' is then found by the next read.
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
        ''' SocialSecurityNo, DriverLicenseNo and HealthCareNo use the same text box type and
        ''' validator set as the plain text fields. Nothing in this class treats them differently.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Like every accessor here, this one is Public. Any code holding this row can
                ' reach the SocialSecurityNo control and its text, and this class adds no check on
                ' who reads it.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property SocialSecurityNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The accessors in a group do not depend on each other. Removing
                ' SocialSecurityNoFieldValueValidator from markup leaves the input and the other
                ' validator accessors working as before.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property SocialSecurityNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property SocialSecurityNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor refers to no member of ApplicantRecord. It depends only on the markup ID
        ''' and the control type, so changes on the business side do not reach it.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property DriverLicenseNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' A property name is the public surface that other code compiles against. Renaming
                ' DriverLicenseNoFieldValueValidator breaks callers at compile time, while
                ' changing only its key string breaks them at run time.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property DriverLicenseNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property DriverLicenseNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Removing the HealthCareNo control from markup still compiles, because nothing here is
        ''' checked against the markup at build time. Callers would fail only when they read this
        ''' property and use its result.
        ''' </summary>
        Public ReadOnly Property HealthCareNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                ' This class sets no property on any validator it returns. Limits, messages and
                ' enablement for HealthCareNo's max-length check are whatever the validator
                ' control itself holds.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property HealthCareNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' GroupCode ends in "Code" like RecruiterCode and DepartmentCode, but it is a text box, as
        ''' DepartmentCode is. Names do not tell a field's control type here; the cast type in each
        ''' input accessor does.
        ''' </summary>
        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' MaritalStatus is a plain text box, not a drop-down. Any fixed set of allowed values is
        ''' not enforced by this class, and the returned control holds free text.
        ''' </summary>
        Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' All text fields get validators of identical types, so MaritalStatus and Zip are checked
        ''' by the same validator classes. Any difference between them lies in each validator
        ''' control's own settings, which this class never touches.
        ''' </summary>
        Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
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
        ''' Gender is a free-text box as well. This class offers no list of values to choose from
        ''' and does no mapping between displayed and stored values.
        ''' </summary>
        Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this class depends on the order in which the field groups are declared. A new
        ''' group inserted between BloodType and BirthDate changes nothing for the accessors around
        ''' it.
        ''' </summary>
        Public ReadOnly Property BloodType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                ' RecordControlCustomValidator and CustomValidator are returned as different
                ' types. Code that handles both needs two branches, or a common base type that
                ' this class does not name.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property BloodTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' BirthDate is also held in a text box, with the same five validators as Date1 and the
        ''' same FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' BirthDate and Date1 are separate controls, each with its own validators and
                ' link. Nothing in this class compares the two values or relates one to the other.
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
        
        Public ReadOnly Property BirthDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                ' The link lookup is independent of the BirthDate text box lookup. Either control
                ' can be present in a row without the other, and this class does not connect them.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Street and Apartment are two separate text boxes, each with its own full set of
        ''' validator accessors. This class never joins them into one address line.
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
        ''' Apartment has its own required-field accessor, as Street does. Nothing here makes one
        ''' field depend on whether the other is filled.
        ''' </summary>
        Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                ' A field with no control in markup for one validator kind still compiles here.
                ' The match between this class's accessors and the markup IDs is not checked
                ' anywhere in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' City is a text box and State is a drop-down. Code that moves values between a row's
        ''' address controls has to treat City as a FieldValueTextBox and State as a
        ''' FieldValueDropDown.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' State is the second drop-down. Like RecruiterCode, it has no max-length accessor, while
        ''' the neighbouring Country is a text box and does have one.
        ''' </summary>
        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' As with RecruiterCode, a text box placed under the ID "State" would make this
                ' cast throw InvalidCastException when the property is read. State's validators,
                ' each cast on its own, would not be affected.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
        
        Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Country is a text box, so this class accepts whatever text the control holds. It does
        ''' not check Country against the State drop-down or any list of countries.
        ''' </summary>
        Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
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
        ''' Zip is returned as a FieldValueTextBox, so the postal code stays as the control's text
        ''' here. This class neither converts it to a number nor checks its form.
        ''' </summary>
        Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
        ''' OfficePhone, HomePhone and CellPhone are three separate text boxes with identical
        ''' accessor sets. This class does not pick one of them as the main number or require any
        ''' over the others.
        ''' </summary>
        Public ReadOnly Property OfficePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property OfficePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' PhoneExt is its own text box with its own five validators. This class never combines it
        ''' with OfficePhone, so the extension and the number are read and checked apart.
        ''' </summary>
        Public ReadOnly Property PhoneExt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Each validator belongs to this row's control tree. The class builds no page-wide list of
        ''' validators, so code that needs every row's HomePhone validator must visit each row
        ''' control in turn.
        ''' </summary>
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
        ''' CellPhone and HomePhone differ only in prefix. Swapping their key strings would still
        ''' pass every cast, because the types match, and would return the other phone's controls
        ''' with no error.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The property and the key are both spelled "EMail", with a capital M. Keep the key
        ''' spelled exactly as the ID in the markup so that the lookup still matches it.
        ''' </summary>
        Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' EMail has no validator type of its own for address format. Its five validators are the
        ''' same kinds as those of every other text field, and this class does not check the
        ''' address.
        ''' </summary>
        Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' PersonalWebPage is a text box like the rest. This class does not check that its text
        ''' forms a valid web address, and it does not render the text as a link.
        ''' </summary>
        Public ReadOnly Property PersonalWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property PersonalWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' MedicalInformation is a FieldValueTextBox, the same type as short fields such as Zip.
        ''' Whether it allows more text or several lines is not expressed in this class.
        ''' </summary>
        Public ReadOnly Property MedicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property MedicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' None of the control accessors here touches the record returned by GetRecord. This class
        ''' contains no code that copies values between these controls and an ApplicantRecord.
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
        
        ''' <summary>
        ''' This is the last control accessor. The helper members below work with the row's record
        ''' and its hosting page rather than with child controls.
        ''' </summary>
        Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
#End Region

#Region "Helper Properties"
    
        ''' <summary>
        ''' Overloads adds this typed form next to the base class's record access, and readWrite is
        ''' passed unchanged to GetRecordData. The result is Nothing when there is no record data,
        ''' so callers must test it before reading fields.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
            ' GetRecordData belongs to the base class, and readWrite is its only input here. This
            ' method adds just the empty test and the typed cast. Any difference in how a record
            ' is fetched for True versus False is decided by that base call, not here.
            Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
            ' DirectCast of Nothing would also give Nothing. This guard makes the empty case
            ' explicit without changing the result.
            If record Is Nothing Then
                ' For example, when GetRecordData returns Nothing for a row with no record data,
                ' the method stops here. A caller that then reads any member of the result without
                ' a test gets a NullReferenceException.
                Return Nothing
            End If
            ' DirectCast needs the record to be an ApplicantRecord or a type derived from it. Any
            ' other IRecord throws InvalidCastException rather than yielding Nothing, so this row
            ' must be bound to applicant data.
            Return DirectCast(record, ZenvoVo.Business.ApplicantRecord)
        End Function
        
        ''' <summary>
        ''' Shadows hides the base Page only when the control is accessed through this class's type.
        ''' Code that holds it as a Control or as BaseApplicationRecordControl still gets the base
        ''' property.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' DirectCast throws if the hosting page is not a BasePage. It returns Nothing
                ' while the control has no page yet, such as during construction.
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region


    End Class

#End Region

End Namespace
