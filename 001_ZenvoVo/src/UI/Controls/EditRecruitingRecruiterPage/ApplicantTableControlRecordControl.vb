#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZenvoVo.Business
Imports ZenvoVo.Data

#End Region

  
Namespace UI.Controls.EditRecruitingRecruiterPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' Row control for one applicant record in the recruiting table. It holds no state of its own:
''' every member below either looks up a child control by ID or reads the record through the base
''' class. Any other logic for the row lives in BaseApplicationRecordControl or in the page that
''' hosts it.
''' </summary>
<System.Web.UI.PersistChildrenAttribute(true), _
System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
System.Web.UI.ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>")> _
Public Class ApplicantTableControlRecordControl
    Inherits BaseApplicationRecordControl

        
#Region "Section 1.1: Do not modify this section."
        ''' <summary>
        ''' Child controls from the markup are added only after this constructor has run. So nothing
        ''' here, and nothing in AddSpecialEventHookUps, can use the lookup properties below.
        ''' </summary>
        Public Sub New()
            
            ' AddSpecialEventHookUps is public and not Overridable, so a derived class cannot
            ' change what the constructor runs through this call. Whatever is added to it runs
            ' once per row instance, before any child control exists.
            Me.AddSpecialEventHookUps()
        End Sub
        
        'Called by the class constructor to add special event hook ups
        Public Sub AddSpecialEventHookUps() 
        End Sub
    
#End Region  

  
#Region "Section 1.2: Do not modify this section."
    
    ''' <summary>
    ''' Every accessor in this section searches this control's whole subtree by ID on each call, and
    ''' nothing is cached. A method that touches the same control several times should keep it in a
    ''' local variable.
    ''' </summary>
    Public ReadOnly Property ApplicantRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The ID string must match the ID in the row markup exactly. If the control found
            ' under that ID is of another type, CType throws InvalidCastException. If the lookup
            ' yields Nothing, CType passes Nothing through, so the property returns Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' View button for the row. It follows the same lookup rule as the edit button, so a renamed ID
    ''' in markup makes this property return nothing useful rather than fail at compile time.
    ''' </summary>
    Public ReadOnly Property ApplicantRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The search is rooted at Me rather than at the page, so each row of the table
            ' resolves its own view button even though every row uses the same ID string.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Selection control for the row. Markup must declare it as a TableControlRadioButton under
    ''' this ID, or the CType below throws.
    ''' </summary>
    Public ReadOnly Property ApplicantRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            ' The result can be Nothing when the row template has no selection control. Code that
            ' works out which row is selected needs to test for Nothing before it reads the
            ' control's state.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' ApplicantNo text box. It is followed by five validator accessors whose IDs are the field ID
    ''' plus a fixed suffix. Renaming the field in markup means renaming all six IDs here and in
    ''' markup together.
    ''' </summary>
    Public ReadOnly Property ApplicantNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Option Strict On rules out implicit narrowing conversions, so the search result is
            ' converted with an explicit CType to the typed text box that callers read and write.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The five validator accessors for a field come in the order required, maximum length, field
    ''' value, record-control custom, and plain custom. Each is found by its own ID, so a validator
    ''' missing from markup does not affect the others.
    ''' </summary>
    Public ReadOnly Property ApplicantNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID searched here is built from the field ID plus a suffix: "ApplicantNo" +
            ' "RequiredFieldValidator" gives "ApplicantNoRequiredFieldValidator". The other four
            ' validators follow the same pattern, each with its own suffix.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The property is Public and ReadOnly. Page code can reach this validator through the row and
    ''' change its settings, but it cannot put a different validator in its place through this
    ''' property.
    ''' </summary>
    Public ReadOnly Property ApplicantNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' If the markup leaves this validator out, the property returns Nothing. A caller that
            ' then changes a setting on it without checking gets a NullReferenceException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' There is no parameter and no backing field. Each read returns whatever control sits under
    ''' this ID at that moment, and nothing ties two reads to the same instance.
    ''' </summary>
    Public ReadOnly Property ApplicantNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The return type FieldValueValidator is fixed here. If the markup puts a different
            ' validator class under this ID, this return type must change with it, or the
            ' conversion throws.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator and CustomValidator are separate types with separate IDs.
    ''' Markup has to declare each one with its own type, and neither can stand in for the other.
    ''' </summary>
    Public ReadOnly Property ApplicantNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This searches under its own ID only. Whether ApplicantNoCustomValidator exists in
            ' the markup has no effect on what this returns.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The property is not Overridable, so a subclass can only hide it with Shadows. Code that
    ''' holds the row as this class still runs this lookup.
    ''' </summary>
    Public ReadOnly Property ApplicantNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' A typo in this ID string still compiles. It only shows up at run time, as a Nothing
            ' result or a failed cast, because the compiler never checks these literals against
            ' the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' FullName text box, with the same five validator accessors as ApplicantNo.
    ''' </summary>
    Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' FullName uses the same lookup and cast as ApplicantNo, and only the ID string
            ' differs. When this pattern is copied for a new field, both the property name and the
            ' literal have to change.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Like every validator accessor here, this one only finds the control. Enabling it or changing
    ''' its settings is done by the caller on the returned object.
    ''' </summary>
    Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' If this is called before the row's children are created, the search finds nothing
            ' and the property returns Nothing. The same holds for every accessor below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The same suffix rule applies as in the ApplicantNo group: "FullName" +
    ''' "TextBoxMaxLengthValidator" gives the ID searched in the line below.
    ''' </summary>
    Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' CType on a class reference converts without copying. A caller that changes a setting
            ' on the result therefore changes the validator that is actually in this row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The declared return type decides which members callers can use without a further
            ' cast. Widening it to a base validator type would hide the members of
            ' FieldValueValidator from them.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' A method that reads this validator, then the field, then this validator again runs
            ' three separate searches. Keeping the two results in locals cuts that to two.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The plain CustomValidator and the record-control one are looked up separately. A
            ' caller that wants to switch off all custom checks on FullName has to handle both
            ' results.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Reference text box, with the same five validator accessors as ApplicantNo.
    ''' </summary>
    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Renaming the property alone leaves the lookup unchanged. A property renamed from
            ' Reference to something else would still search for "Reference", because only the
            ' string literal is matched.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The search is rooted at Me. So when a handler changes this validator on one row,
            ' only that row's instance changes; the other rows' validators, which carry the same
            ' ID, are untouched.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' If the markup holds a validator of another class under this ID, the cast throws
            ' InvalidCastException, and the failure surfaces wherever the property is first read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The order in which these properties are declared has no effect at run time. Each one
            ' is an independent lookup that runs only when it is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' If the markup omits it, this returns Nothing. Code that loops over the Reference
            ' validators should skip Nothing results rather than stop at the first one.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This getter only returns the control. Whatever the custom validator checks is wired
            ' to it elsewhere, and reading this property does not run that check.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' JobCode is a FieldValueDropDown, not a text box. Unlike the text fields, it has no
    ''' TextBoxMaxLengthValidator accessor. Code that walks the fields and expects a max-length
    ''' validator on each one must leave JobCode out.
    ''' </summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The declared type is FieldValueDropDown. Code that treats every field as a
            ' FieldValueTextBox will not compile for JobCode, and a cast at run time would throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' The drop-down still has required, field-value and both custom validators, under IDs built
    ''' the same way as for the text fields.
    ''' </summary>
    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The suffix rule is the same as for the text fields: "JobCode" +
            ' "RequiredFieldValidator". No accessor exists for "JobCodeTextBoxMaxLengthValidator",
            ' so code that builds accessor names by suffix has no max-length entry for this field.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' This returns Nothing when the drop-down's markup declares no field-value validator. A caller
    ''' has to check before it changes settings on the result.
    ''' </summary>
    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Each read runs a new search. In a handler that touches this validator and the
            ' drop-down several times, holding both in locals avoids repeated searches.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This lookup stays independent of the drop-down's own lookup. A validator found here
            ' does not confirm that JobCode itself is present in this row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is Public, not Overridable, and has no setter. Host page code can
            ' adjust this validator through the row but cannot replace it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' JobCodeFvLlsHyperLink is typed as FvLlsHyperLink from this same namespace. The control
    ''' declared in markup under this ID must be that class, or the CType throws.
    ''' </summary>
    Public ReadOnly Property JobCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
        Get
            ' The type comes from the GalveTor.UI namespace rather than BaseClasses. Moving that
            ' class to another namespace means updating this return type and this cast together,
            ' or the file no longer compiles.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' DepartmentCode is a plain text box here, not a drop-down. It has all five validator
    ''' accessors, including a max-length check.
    ''' </summary>
    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' DepartmentCode is a FieldValueTextBox, which is a different type from JobCode's
            ' FieldValueDropDown. Code written for one of them cannot be reused for the other
            ' without a cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' If nothing in this row's subtree carries the ID
            ' "DepartmentCodeRequiredFieldValidator", CType passes Nothing through, and the caller
            ' receives Nothing rather than an exception.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns the validator found under that ID. The length it enforces comes from
            ' that control's own settings, not from anything in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The ID literal is a plain string, so renaming the field in markup without updating
            ' this literal makes the property return Nothing from then on, with no compile error.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' A record-control custom validator under this ID must be exactly that class or
            ' derived from it. Otherwise the conversion fails at run time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The custom validator is looked up on its own. Its presence says nothing about the
            ' other four DepartmentCode validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Date1 is entered through a FieldValueTextBox, so its value reaches this control as text.
    ''' Like the other text fields, it has a max-length validator.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Date1 reaches callers as a FieldValueTextBox. Any date conversion happens in code
            ' that reads its text, not in this accessor.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Built by the suffix rule: "Date1" + "RequiredFieldValidator". A field renamed in
            ' markup to another ID changes all of these literals at once.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length validator on a text-entered date works on the text itself. Its
            ' presence here follows from Date1 being a text box rather than a picker control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Returns Nothing when the markup has no such validator. Callers must not assume that
            ' every text field declares all five.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each row gets its own instance of this validator. A handler that reads it for one
            ' row learns nothing about the same validator in another row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' No caching: if the row's child controls are rebuilt between two reads, the second
            ' read returns the new instance, not the old one.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Date1FvDsHyperLink is typed as FvDsHyperLink from this namespace. BirthDate has a link of
    ''' the same type under its own ID, and the two are looked up independently.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            ' The FvDsHyperLink type is shared with BirthDate's link, but this search uses the ID
            ' "Date1FvDsHyperLink" only, so it never returns BirthDate's link.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Objective text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property Objective() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Objective follows the text-box pattern. A caller gets Nothing if the row template
            ' leaves it out, and a cast error if the markup uses a drop-down under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Objective"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ObjectiveRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Objective" + "RequiredFieldValidator" gives the ID searched here. The suffix is the
            ' same for every field in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The property is ReadOnly and returns a reference. A limit changed on the returned
            ' validator is changed on the control in this row itself.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' An ID typo here would compile and return Nothing at run time, because these literals
            ' are never checked against the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' If Objective's record-control custom validator is missing, this returns Nothing,
            ' while the Objective field lookup still succeeds on its own.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ObjectiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The declared type is CustomValidator, which is distinct from
            ' RecordControlCustomValidator. Swapping the two in markup makes one of these casts
            ' throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' SocialSecurityNo text box, with the usual five validator accessors. Its length is only
    ''' checked through the max-length validator found below, so its limit is set in markup, not
    ''' here.
    ''' </summary>
    Public ReadOnly Property SocialSecurityNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' This returns the field control itself, not its value. Reading the entered text is up
            ' to the caller and goes through the members of FieldValueTextBox.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SocialSecurityNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Each read searches anew. Two reads in one handler mean two searches, so hold the
            ' result in a local when it is used more than once.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SocialSecurityNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This locates the validator whose settings bound the field's length. Changing the
            ' limit means changing that control's markup or its settings, not this lookup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SocialSecurityNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The search is rooted at Me, so only this row's validator is returned. Adjusting it
            ' affects the current row alone.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SocialSecurityNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' CType turns a Nothing result into Nothing, and it throws if a control of another
            ' type holds this ID. Those are the only two outcomes besides success.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SocialSecurityNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is not Overridable. A derived row control can only hide this accessor
            ' with Shadows, and callers typed as this class keep getting this lookup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' DriverLicenseNo text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property DriverLicenseNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' This uses the same text-box lookup as the fields above. Only the literal
            ' "DriverLicenseNo" ties this property to its control in markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property DriverLicenseNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID is "DriverLicenseNo" + "RequiredFieldValidator". If the markup spells the
            ' field differently, none of the six DriverLicenseNo lookups finds anything.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property DriverLicenseNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns Nothing when no max-length validator exists for this field, so a caller
            ' should test before it changes the limit.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property DriverLicenseNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Option Strict On demands this explicit conversion. The declared type is what lets
            ' callers use FieldValueValidator members without writing their own cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property DriverLicenseNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This lookup runs independently of DriverLicenseNoCustomValidator. Each one can be
            ' present or absent in markup on its own.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property DriverLicenseNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Reading this property does not validate anything; it only returns the control.
            ' Validation runs through whatever the control has been wired to.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' HealthCareNo text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property HealthCareNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' This returns Nothing before the row's children exist or if the template lacks the
            ' field. Callers should test the result before using it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property HealthCareNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This follows the suffix pattern, "HealthCareNo" + "RequiredFieldValidator", like
            ' every required-field accessor in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property HealthCareNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length rule lives on the control returned here. Its limit is not visible in
            ' this class and is not set by it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property HealthCareNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A control of another class placed under this ID makes CType throw
            ' InvalidCastException when this property is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property HealthCareNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each row instance has its own copy of this validator. A change made through one
            ' row's property leaves the other rows as they were.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property HealthCareNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' There is no caching, so a handler that reads this several times repeats the search
            ' on each read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' GroupCode is a text box, unlike JobCode. It keeps the max-length validator that the
    ''' drop-downs do not have.
    ''' </summary>
    Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' GroupCode is a FieldValueTextBox, so it can be handled with the same code as the
            ' other text fields, including the max-length accessor that JobCode and State lack.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property GroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID comes from "GroupCode" + "RequiredFieldValidator". A mismatch with the markup
            ' yields Nothing rather than a compile error.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property GroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This accessor exists because GroupCode is a text box. If the field became a
            ' drop-down, this property and its markup validator would have to go together.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property GroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' This returns the validator reference itself. A caller that changes its settings
            ' changes the validator in this row directly.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property GroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Both custom validators are independent lookups. A caller that wants to turn off
            ' custom checks on GroupCode has to handle each of them.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is Public, ReadOnly and not Overridable. Callers can adjust the
            ' returned validator but cannot replace it through this row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' MaritalStatus is a free-text FieldValueTextBox, not a drop-down. Any restriction on its
    ''' values can only come from the validators listed below it.
    ''' </summary>
    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Because MaritalStatus is a free-text box, this returns a FieldValueTextBox. Code
            ' expecting a list of choices from this field would not compile against this type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "MaritalStatus" + "RequiredFieldValidator" is searched here. The property returns
            ' Nothing if that validator is missing from the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This finds the validator that bounds the entered text's length. The bound itself
            ' comes from the markup control, not from this getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A control of the wrong type under this ID throws InvalidCastException on the first
            ' read, not when the page is compiled.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This lookup is independent of MaritalStatus's other four validators, so any
            ' combination of them can be present in a row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Each read searches this row's subtree again. Code that uses this validator
            ' repeatedly should hold it in a local.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Gender is also a FieldValueTextBox with the full set of five validators. It has no
    ''' drop-down, so the markup validators carry every rule on its content.
    ''' </summary>
    Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Gender is a text box in this row, so callers read its value as text through
            ' FieldValueTextBox rather than as a selected list item.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Gender" + "RequiredFieldValidator" is the ID searched. If the markup spells it
            ' differently, this returns Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property GenderTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns Nothing when the max-length validator is absent, so test the result
            ' before changing the limit on it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The conversion to FieldValueValidator fails at run time if the markup declares a
            ' different class under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The search is rooted at Me, so only this row's Gender validator is found, even
            ' though every row uses the same ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only locates the custom validator. The check it performs is attached elsewhere
            ' and does not run when this property is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' BloodType text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property BloodType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' BloodType is another FieldValueTextBox lookup. The literal must match the markup ID
            ' exactly for the property to return the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property BloodTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID follows the suffix pattern. If the validator is missing, the result is
            ' Nothing and callers must guard against it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property BloodTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length limit belongs to the validator returned here. Changing it means changing
            ' that control, not this accessor.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property BloodTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Option Strict On requires this explicit CType. Without it the assignment to the
            ' declared return type would not compile if the lookup returns a wider type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property BloodTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Present or absent independently of BloodTypeCustomValidator. A row template can
            ' declare either one or both.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property BloodTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is not Overridable, so a subclass can only hide it with Shadows, not
            ' replace the lookup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' BirthDate has the same shape as Date1: a text box, five validator accessors, and an
    ''' FvDsHyperLink.
    ''' </summary>
    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' BirthDate comes back as a FieldValueTextBox, so its value is text until some caller
            ' converts it. No conversion happens here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property BirthDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "BirthDate" + "RequiredFieldValidator" gives this ID. The Date1 validators use a
            ' different prefix and are never returned here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' As with Date1, the max-length validator works on the typed text. It exists because
            ' BirthDate is a text box.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' This returns Nothing if the markup omits it. A caller that sets options on it
            ' without checking gets a NullReferenceException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each row has its own instance of this validator. A handler changing it affects only
            ' the row it was read from.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This is a fresh search on each read; keep the result in a local when it is used more
            ' than once in a handler.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This is a separate instance from Date1FvDsHyperLink. Renaming either ID affects only its own
    ''' property.
    ''' </summary>
    Public ReadOnly Property BirthDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            ' This is rooted at this row like Date1FvDsHyperLink, so each row has its own link.
            ' The two link properties never return the same control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Street is the first of the address fields. Street, Apartment, City, Country and Zip are text
    ''' boxes, while State is a drop-down.
    ''' </summary>
    Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Street comes back as a FieldValueTextBox. It is looked up like the other address
            ' text fields and shares nothing with them at run time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The ID is "Street" + "RequiredFieldValidator". A missing validator gives Nothing,
            ' not an error.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns the validator that bounds Street's length. The limit is set on that
            ' control, not in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A validator of another class under this ID makes the cast throw when the property is
            ' read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This runs independently of StreetCustomValidator; either can be present without the
            ' other.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is ReadOnly and returns a reference, so changes made through it apply
            ' to this row's control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Apartment text box. It has a required-field validator accessor like every other field, and
    ''' the markup decides whether that validator is active.
    ''' </summary>
    Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Apartment has the same type and lookup as Street. Only the ID literal differs.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This returns the required-field validator found for Apartment, or Nothing if there
            ' is none. A caller that turns it off or on must check for Nothing first.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' "Apartment" + "TextBoxMaxLengthValidator" is searched. Renaming the field in markup
            ' leaves this literal stale, and the property then returns Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Option Strict On is why the cast is explicit. The declared type gives callers
            ' FieldValueValidator members directly.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each row finds its own copy under this ID, so an adjustment made through one row's
            ' property stays in that row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only locates the custom validator; reading it runs no validation.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' City text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' City is a text field. Callers get a FieldValueTextBox or Nothing, and an
            ' InvalidCastException if the markup uses another control type here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This follows the suffix pattern for the required validator and returns Nothing when
            ' the markup omits it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The max-length limit lives on this validator's markup. This getter neither reads nor
            ' sets it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Each read is a new search; two reads in one method cost two searches.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is independent of City's other validators and of the City field lookup itself.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is Public and not Overridable, so a subclass can only hide it with
            ' Shadows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' State is a FieldValueDropDown like JobCode. It has no max-length validator accessor and no
    ''' hyperlink.
    ''' </summary>
    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' This is the second FieldValueDropDown in the row, after JobCode. Code that handles
            ' text boxes generically must treat State separately.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "State" + "RequiredFieldValidator" is searched here. The property returns Nothing if
            ' the drop-down has no required-field validator in markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' There is no "StateTextBoxMaxLengthValidator" accessor. Code that iterates over field
            ' validators by suffix must not expect one for State.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' A record-control custom validator of another class under this ID makes the cast
            ' throw on the first read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only locates the control. Whatever check the custom validator performs is wired
            ' elsewhere.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Country is a text box, even though State next to it is a drop-down. It keeps the max-length
    ''' validator.
    ''' </summary>
    Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Country returns a FieldValueTextBox, so its value is free text, unlike the choice
            ' held by the State drop-down next to it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This uses the same suffix rule. A mismatch between this literal and the markup ID
            ' gives Nothing rather than a compile error.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns Nothing if the validator is missing, so callers that change the limit
            ' must check first.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The search is rooted at Me, so each row's Country validator is found separately from
            ' the others.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This lookup is independent of CountryCustomValidator. Either can exist without the
            ' other.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Each read repeats the search. Hold the result in a local when it is used several
            ' times.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Zip text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Zip comes back as a text box, so its value reaches callers as text. Nothing here
            ' checks its format.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "Zip" + "RequiredFieldValidator" is searched. The property returns Nothing when the
            ' template leaves it out.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length bound comes from this validator's own settings, not from this accessor.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A different validator class under this ID makes CType throw InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The property is ReadOnly and returns a reference, so changes made through it affect
            ' this row's validator directly.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Not Overridable: a derived row class can only hide it with Shadows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' OfficePhone is the first of four phone-related text boxes. OfficePhone, PhoneExt, HomePhone
    ''' and CellPhone are each looked up and validated separately.
    ''' </summary>
    Public ReadOnly Property OfficePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' OfficePhone comes back as FieldValueTextBox or Nothing, found by its ID literal
            ' within this row only.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property OfficePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The suffix pattern gives "OfficePhoneRequiredFieldValidator". A missing validator
            ' returns Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property OfficePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This locates the max-length validator for OfficePhone. Its limit is held by that
            ' control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property OfficePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Each read is a fresh search, and the result is not cached between calls.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property OfficePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is independent of OfficePhone's plain custom validator; a caller wanting both
            ' must read both properties.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property OfficePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only returns the control. Reading it performs no validation.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' PhoneExt is a separate field from OfficePhone. Its validators are not tied to the
    ''' OfficePhone validators.
    ''' </summary>
    Public ReadOnly Property PhoneExt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' PhoneExt is looked up by its own literal. Nothing in this getter checks it against
            ' OfficePhone.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExt"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property PhoneExtRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This returns Nothing when PhoneExt has no required-field validator in markup, so
            ' guard before use.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PhoneExtTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The cast fails at run time if the markup holds another class under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property PhoneExtFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Option Strict On requires this explicit CType to the declared validator type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PhoneExtRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The search is rooted at this row, so each row's PhoneExt validator is separate from
            ' the others.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PhoneExtCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is Public and ReadOnly; callers can adjust the returned validator but
            ' cannot replace it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' HomePhone text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' HomePhone follows the text-field pattern. Only the literal "HomePhone" connects the
            ' property to its control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property HomePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "HomePhone" + "RequiredFieldValidator" is searched. If it is absent, the result is
            ' Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length limit is held by the validator returned here, not by this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Each read searches anew. Keep a local when the validator is used more than once.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is independent of the other HomePhone validators, so any of them can be omitted
            ' from the markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is not Overridable, so a subclass can only hide it with Shadows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' CellPhone text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' CellPhone comes back as FieldValueTextBox or Nothing. A control of another type
            ' under this ID throws on the cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CellPhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The suffix rule gives this ID. A typo in the literal would compile and return
            ' Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns the max-length validator, or Nothing; test before changing the limit.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The search is rooted at Me, so only this row's validator is returned.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is a record-control custom validator lookup, distinct from the plain custom
            ' validator below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only locates the control; reading it does not run the custom check.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' EMail text box. The ID is spelled with a capital M, and this lookup only finds a control
    ''' whose markup ID matches that spelling.
    ''' </summary>
    Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The lookup and cast are the same as for the other text fields. Only the ID literal
            ' sets this field apart.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "EMail" + "RequiredFieldValidator" is the ID searched, using the same capitalisation
            ' as the field ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns Nothing if there is no max-length validator for EMail in markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Any format rule on EMail would come from validators such as this one. This getter
            ' only finds the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each row has its own copy. A change made through one row's property stays in that
            ' row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Each read is a fresh search; the result is not cached.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' PersonalWebPage text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property PersonalWebPage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' PersonalWebPage comes back as a FieldValueTextBox, so its value is plain text to
            ' callers.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property PersonalWebPageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The suffix pattern gives this ID. A missing validator yields Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PersonalWebPageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length bound is set on this validator in markup; this getter does not touch it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property PersonalWebPageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' The cast throws InvalidCastException if a different validator class is declared
            ' under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PersonalWebPageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' This is independent of the other PersonalWebPage validators and of the field lookup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PersonalWebPageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is ReadOnly and not Overridable; callers can change only the returned
            ' control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' MedicalInformation text box, with the usual five validator accessors.
    ''' </summary>
    Public ReadOnly Property MedicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' MedicalInformation is a text box found by literal ID. It returns Nothing if the row
            ' template has no such control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property MedicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' "MedicalInformation" + "RequiredFieldValidator" is searched within this row only.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property MedicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' This returns the max-length validator or Nothing. Guard before adjusting the limit.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property MedicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Option Strict On is why the conversion is explicit; the declared type exposes
            ' FieldValueValidator members.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property MedicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each read runs a new search, so hold a local when the validator is used repeatedly.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property MedicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' This only locates the custom validator; the check itself is attached elsewhere.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' OtherInformation is the last field in the row. Like the others, it is reached only by ID
    ''' lookup.
    ''' </summary>
    Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Renaming this property does not change the lookup, which matches only the literal
            ' "OtherInformation".
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' This follows the suffix pattern and returns Nothing when the markup has no
            ' required-field validator for this field.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' The length limit belongs to the validator returned here, not to this accessor.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A different class under this ID makes CType throw on the first read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The search is rooted at Me, so each row resolves its own record-control custom
            ' validator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' The property is not Overridable, so a subclass can only hide it with Shadows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property


    ''' <summary>
    ''' Returns the applicant record behind this row. readWrite is passed straight to GetRecordData
    ''' in the base class and is not examined here.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ApplicantRecord
        ' GetRecordData is called once and its result is kept in a local, so the Nothing test and
        ' the cast both act on the same object. A second call here could return something
        ' different from the first.
        Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' When the base class has no record for this row, the caller gets Nothing instead of an
        ' exception from the cast below.
        If (record Is Nothing) Then
            ' An early return of Nothing means every caller has to test the result before it reads
            ' a field. For example, if GetRecordData yields Nothing for an empty row,
            ' GetRecord(False) returns Nothing and no cast is attempted.
            Return Nothing
        End If
        ' CType throws InvalidCastException if GetRecordData returns a record of another IRecord
        ' type. This control must only be bound to applicant records.
        Return CType(record, ApplicantRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the base Page by name only. Code that holds this control through a base-class
    ''' or Control reference gets the original Page property, not this typed one.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' CType throws if the hosting page does not derive from BasePage. While the control is
            ' not yet on a page and MyBase.Page is Nothing, this returns Nothing.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
#End Region

  
  End Class

#End Region

End Namespace
