Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports GalveTor.Business

Namespace UI.Controls.EditEmployeePage

#Region "Class EmployeeRecordControl"

    '''<summary>
    ''' Represents the EmployeeRecordControl control on the EditEmployeePage page.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.PersistChildren(True)> _
    <System.Web.UI.ToolboxData("<{0}:EmployeeRecordControl runat=server></{0}:EmployeeRecordControl>")> _
    Public Class EmployeeRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor does nothing beyond wiring extra events. Child lookups happen later, on
        ''' each property read.
        ''' </summary>
        Public Sub New()
            ' This runs inside the constructor, before the control has a parent or a page.
            ' Handlers added in AddSpecialEventHookUps must not read Page or look up child
            ' controls at that point, because none of the properties below can find anything yet.
            AddSpecialEventHookUps()
        End Sub

#Region "Section 2: You may modify this section. But the recommended practice is to override methods in this section."
        ''' <summary>
        ''' Use this method to add new events to your record control.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This icon and the title below belong to the dialog header. They are not tied to any
        ''' field and have no validators.
        ''' </summary>
        Public ReadOnly Property EmployeeDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Each property searches this control's subtree by ID on every read and caches
                ' nothing. Code that touches the same control many times in one pass can keep it
                ' in a local. The string literal decides which control is found, not the property
                ' name, so the literal must match the ID in the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeDialogIcon"),  _
                    BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' The dialog title is a Literal found by ID, like the field labels.
        ''' </summary>
        Public ReadOnly Property EmployeeDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Under Option Strict, CType throws InvalidCastException when a control with this
                ' ID exists but has another type. A search that yields Nothing passes Nothing
                ' through, so callers check before use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeDialogTitle"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each field label is a Literal whose ID is the field name plus "Label". The label is
        ''' looked up independently of its input.
        ''' </summary>
        Public ReadOnly Property EmployeeNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label Literal comes back apart from the EmployeeNo text box, so code that
                ' hides the label or changes its caption has to fetch the input through its own
                ' property as well; neither lookup has any effect on the other.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' EmployeeNo input. Each of its validators below is found by its own ID, so a missing
        ''' validator affects only its own property.
        ''' </summary>
        Public ReadOnly Property EmployeeNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key passed here is the bare field name. The label and the validators use
                ' longer keys built from it, such as "EmployeeNoLabel", and each of those has its
                ' own property, so callers choose a control by choosing the property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNo"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Every text field has the same five validator properties, in this order: required, max
        ''' length, field value, record-control custom, custom. IDs follow the form field name plus
        ''' validator kind, and each lookup depends on that exact spelling.
        ''' </summary>
        Public ReadOnly Property EmployeeNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The cast target is the BaseClasses RequiredFieldValidator, not the framework
                ' class with the same short name. A markup control of the plain framework type
                ' makes this cast throw, because a framework class cannot derive from a
                ' BaseClasses one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator is looked up apart from the text box. Removing it from the
        ''' markup leaves the text box and the other validators still found.
        ''' </summary>
        Public ReadOnly Property EmployeeNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EmployeeNo" plus "TextBoxMaxLengthValidator". If the markup ID is
                ' shortened to, say, "EmployeeNoMaxLengthValidator", this getter keeps searching
                ' for the old name and gets no match for it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the third of the five EmployeeNo validators. It is exposed read-only, so the
        ''' markup is the only place that decides which control answers to this name.
        ''' </summary>
        Public ReadOnly Property EmployeeNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The FieldValueValidator cast accepts that class or any subclass of it. A control
                ' of a sibling validator type under this ID fails with InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are separate controls with separate
        ''' IDs. Each has its own property, and one cannot stand in for the other in the cast.
        ''' </summary>
        Public ReadOnly Property EmployeeNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is the field prefix plus the full suffix. Dropping "RecordControl" from
                ' the literal would make this getter search for the plain custom validator's ID,
                ' and the cast would then fail unless that control were also of this type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the last EmployeeNo validator property. Its key, "EmployeeNoCustomValidator",
        ''' ends the same way as the previous key, and only the middle part "RecordControl" tells
        ''' the two apart.
        ''' </summary>
        Public ReadOnly Property EmployeeNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The control is returned as the BaseClasses CustomValidator type. A caller that
                ' needs members defined only on a derived class has to cast again itself.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeNoCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Labels in this control are Literal rather than Label. Code that sets a caption writes to
        ''' the Literal, and if the markup puts another control type under this ID, the cast breaks.
        ''' </summary>
        Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' If this getter returns Nothing, the NullReferenceException comes at the caller's
                ' first member access and not here, because the getter does no check of its own.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' FullName input. Its label, text box and five validators all use the FullName prefix in
        ''' their IDs.
        ''' </summary>
        Public ReadOnly Property FullName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Every FullName key starts with this text. Renaming the field in the markup means
                ' changing seven literals here, one per property, and any literal left behind
                ' fails on its own.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullName"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The cast turns the found Control into the BaseClasses RequiredFieldValidator, so callers
        ''' can use its members without casting again. The reference is the live control in the
        ''' tree, not a copy.
        ''' </summary>
        Public ReadOnly Property FullNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "FullNameRequiredFieldValidator" is 8 characters of prefix plus 22 of
                ' suffix, 30 in all. A typo anywhere in those 30 makes this property miss the
                ' control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length lookup for FullName. Only this property refers to that validator,
        ''' so code that adjusts it at run time goes through here and acts on the returned
        ''' reference.
        ''' </summary>
        Public ReadOnly Property FullNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The cast target is TextBoxMaxLengthValidator. Any other validator type placed
                ' under this ID fails the cast unless it derives from that class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the FieldValueValidator for FullName, third of five. A change made through this
        ''' reference affects the same control the page holds, because the getter hands back the
        ''' tree's own object.
        ''' </summary>
        Public ReadOnly Property FullNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "FullName" + "FieldValueValidator". The same suffix appears in every
                ' field group, so renaming that suffix across the markup must be matched in each
                ' of these getters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Removing this validator from the markup leaves FullNameCustomValidator still found,
        ''' because the two keys never resolve to the same control.
        ''' </summary>
        Public ReadOnly Property FullNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The control is returned as RecordControlCustomValidator, so callers reach its
                ' members directly. A plain CustomValidator under this ID fails the cast unless it
                ' derives from this type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the fifth and last FullName validator. After it come the hiring dates, which add
        ''' a picker link to the usual set.
        ''' </summary>
        Public ReadOnly Property FullNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "FullNameCustomValidator". A caller that needs both custom validators
                ' for FullName makes two separate searches, one per property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the HireStartDate label. Like every label here it is resolved only when read, so
        ''' a request that never reads it never searches for it.
        ''' </summary>
        Public ReadOnly Property HireStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The key "HireStartDateLabel" ties this label to the start date. The end-date
                ' label uses "HireEndDateLabel", and the two keys differ only in Start versus End.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' HireStartDate and HireEndDate are both FieldValueTextBox. If their IDs were swapped in
        ''' the markup, the casts would succeed and the two dates would be exchanged with no error.
        ''' </summary>
        Public ReadOnly Property HireStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The date reaches callers as the text box control. Nothing in this getter parses
                ' the value or checks that it is a date.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDate"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the start date's required validator. It is a control of its own, apart from the
        ''' end date's, so taking it out of the markup leaves the end-date lookups as they were.
        ''' </summary>
        Public ReadOnly Property HireStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is "HireStartDate" plus "RequiredFieldValidator". It reaches only the
                ' start-date validator, since the End prefix produces a different key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This max-length validator belongs to a date held as text. It is found and cast exactly
        ''' as for the plain text fields; being a date changes nothing in the lookup.
        ''' </summary>
        Public ReadOnly Property HireStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' If the control under this ID is neither a TextBoxMaxLengthValidator nor a
                ' subclass of it, this getter throws InvalidCastException on every read, not just
                ' the first.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for the start date, third in its group. It is returned
        ''' as the live control, so settings applied through it act on that control.
        ''' </summary>
        Public ReadOnly Property HireStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HireStartDateFieldValueValidator". It differs from the end-date key
                ' in Start versus End, so code copied between the two groups must change that part
                ' too.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for the start date. The getter only finds
        ''' and casts the control and does nothing else with it.
        ''' </summary>
        Public ReadOnly Property HireStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key "HireStartDateRecordControlCustomValidator" has 13 characters of prefix
                ' plus 28 of suffix, 41 in all, and must match the markup ID character for
                ' character.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the fifth start-date validator. The picker link comes next, and only the three
        ''' date fields have one.
        ''' </summary>
        Public ReadOnly Property HireStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The cast names the BaseClasses CustomValidator. This file also imports
                ' System.Web.UI.WebControls, which has a class of the same short name, so the full
                ' namespace in the cast decides which class is meant.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' HireStartDate, HireEndDate and BirthDate are the only fields with an FvDsHyperLink
        ''' date-picker link. The link is looked up by ID the same way as the validators, so
        ''' removing it from the markup affects only this property.
        ''' </summary>
        Public ReadOnly Property HireStartDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' FvDsHyperLink is written without a namespace, unlike the other casts, so it
                ' resolves through this file's Imports. The markup control under this ID must be
                ' of that type or a subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireStartDateFvDsHyperLink"),  _
                    FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' This is the HireEndDate label, found on "HireEndDateLabel". It is independent of the
        ''' start-date label even though the two appear together.
        ''' </summary>
        Public ReadOnly Property HireEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' If the markup drops this label, HireEndDate and its validators are still found,
                ' because each has its own key and its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The end date has its own full set of five validators. Nothing in this control compares
        ''' it with the start date.
        ''' </summary>
        Public ReadOnly Property HireEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "HireEndDate", and the start-date key is "HireStartDate". The two
                ' strings never match each other, so each getter reaches only its own box as long
                ' as the markup IDs match.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDate"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for the end date, first of its five, with the suffixes in
        ''' the same order as for the start date.
        ''' </summary>
        Public ReadOnly Property HireEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "HireEndDateRequiredFieldValidator" is 11 + 22 = 33 characters. Its
                ' 22-character suffix is shared with every other required validator key here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for the end date. The getter applies no limit itself;
        ''' it only returns the validator control.
        ''' </summary>
        Public ReadOnly Property HireEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The validator is looked up each time this property is read. The class keeps no
                ' field that could hold an old reference from an earlier page cycle.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for the end date. The start-date and end-date
        ''' validators share no property, so code that treats them differently reaches this one only
        ''' here.
        ''' </summary>
        Public ReadOnly Property HireEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HireEndDateFieldValueValidator". A failed cast throws
                ' InvalidCastException out of the getter to whatever code read the property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This record-control custom validator mirrors the start-date one in key pattern and type,
        ''' so the same caller code can handle both by switching only the property.
        ''' </summary>
        Public ReadOnly Property HireEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The fully qualified RecordControlCustomValidator keeps the choice of class
                ' independent of the Imports list at the top of the file.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the last validator for the end date, just before the end-date picker link.
        ''' </summary>
        Public ReadOnly Property HireEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "HireEndDateCustomValidator". It is one of eight HireEndDate keys in
                ' this class: label, input, five validators and the picker link. A field rename
                ' touches all eight.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the picker link for HireEndDate. Its ID differs from the start-date link only in
        ''' the field prefix, so mixing up the two prefixes pairs a link with the wrong date box.
        ''' </summary>
        Public ReadOnly Property HireEndDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' The key is "HireEndDateFvDsHyperLink". If the markup puts an ordinary hyperlink
                ' under this ID, the cast to FvDsHyperLink throws unless that control derives from
                ' FvDsHyperLink.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HireEndDateFvDsHyperLink"),  _
                    FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' This is the SocialSecurityNo label. Its Literal is separate from the input, so changing
        ''' the caption does not touch the entered value.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The getter returns either the Literal or whatever Nothing the search yields,
                ' with no check, which is the same contract as every other getter in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' SocialSecurityNo input. It is looked up and cast like every other text field, with the
        ''' same five validators.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The text box holds whatever was posted or bound. This getter neither masks nor
                ' formats it; it only finds the control and casts it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNo"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for SocialSecurityNo is found on its own key, so the field's
        ''' other validators are still found if this one is absent.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "SocialSecurityNoRequiredFieldValidator" is a 16-character prefix plus a
                ' 22-character suffix, 38 characters in all.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for SocialSecurityNo. The getter exposes the control;
        ''' the length it enforces is set in the markup or by code that uses this property.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' If more than one control in the subtree carries this ID, which one comes back
                ' depends on the search order of FindControlRecursively, not on anything in this
                ' getter.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for SocialSecurityNo, third of its group, and it is
        ''' looked up apart from the text box it belongs to.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The cast target is FieldValueValidator. An InvalidCastException from this getter
                ' means the markup control under this ID has another type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for SocialSecurityNo. Its key differs from
        ''' the plain custom validator's key by the thirteen letters of "RecordControl".
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The property is read-only and computed on each call, so there is no setter
                ' through which code could point it at a different control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for SocialSecurityNo, the last of the five.
        ''' </summary>
        Public ReadOnly Property SocialSecurityNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "SocialSecurityNoCustomValidator". If only the markup ID or only this
                ' literal changes, this getter stops finding the control while the other six
                ' SocialSecurityNo lookups carry on.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the DriverLicenseNo label, looked up on "DriverLicenseNoLabel" independently of
        ''' the input and its validators.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The control is returned as the BaseClasses Literal. A framework Label placed
                ' under this ID fails the cast, since a framework class cannot derive from a
                ' BaseClasses one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' DriverLicenseNo input. Its IDs use the DriverLicenseNo prefix throughout, matching the
        ''' property names.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "DriverLicenseNo". The input reaches callers as a FieldValueTextBox
                ' control, and this getter does no parsing of its value.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNo"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The property name and the key carry the same text. A rename that changes only the
        ''' property name leaves the lookup untouched, and one that changes only the literal breaks
        ''' it.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key is 15 characters of field prefix plus 22 of suffix, 37 in all, and it
                ' has to match the markup ID exactly.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for DriverLicenseNo. It is the second validator in the
        ''' group and the fourth DriverLicenseNo lookup, after the label, the input and the required
        ''' validator.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The InvalidCastException raised here does not name the field, so a stack trace
                ' that points into this getter is what tells which field failed.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for DriverLicenseNo, third of the five, found by the
        ''' same key pattern as the other groups.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "DriverLicenseNoFieldValueValidator". The search covers the subtree
                ' under this control, so the markup may nest the validator deeper without changing
                ' this getter.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for DriverLicenseNo, fourth in the group.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The returned reference is the control in the tree, so changes made through it
                ' apply to that same control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for DriverLicenseNo, the last in its group.
        ''' </summary>
        Public ReadOnly Property DriverLicenseNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DriverLicenseNoCustomValidator". Callers should be ready for Nothing
                ' if the markup leaves this validator out.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the HealthCareNo label, found on the key "HealthCareNoLabel".
        ''' </summary>
        Public ReadOnly Property HealthCareNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Nothing is cached, so two reads in one request return the same control only if
                ' the tree has not changed between them.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' HealthCareNo input. It has the same validator set as the other identity numbers.
        ''' </summary>
        Public ReadOnly Property HealthCareNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "HealthCareNo". Handling the value is left to the text box; this
                ' getter only locates and casts it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNo"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for HealthCareNo, first of its five, found apart from the
        ''' text box.
        ''' </summary>
        Public ReadOnly Property HealthCareNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "HealthCareNoRequiredFieldValidator" is 12 characters of prefix plus 22
                ' of suffix, 34 in all.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for HealthCareNo. Whatever limit it holds is configured
        ''' on the control, not in this getter.
        ''' </summary>
        Public ReadOnly Property HealthCareNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The cast requires TextBoxMaxLengthValidator or a subclass. Any other type under
                ' this ID throws on each read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for HealthCareNo, third of the five.
        ''' </summary>
        Public ReadOnly Property HealthCareNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HealthCareNoFieldValueValidator". Because the getter holds no state,
                ' a markup change takes effect on the next read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for HealthCareNo.
        ''' </summary>
        Public ReadOnly Property HealthCareNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key carries the 28-character suffix "RecordControlCustomValidator", the
                ' longest of the five validator suffixes used here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for HealthCareNo, the last of its group.
        ''' </summary>
        Public ReadOnly Property HealthCareNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "HealthCareNoCustomValidator". This lookup succeeds or fails on its
                ' own, whatever happens to the other HealthCareNo lookups.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the DepartmentCode label, found on "DepartmentCodeLabel".
        ''' </summary>
        Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The Literal caption is looked up separately from the input, so the label can be
                ' missing from the markup while DepartmentCode is still found.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' DepartmentCode is typed as a FieldValueTextBox, so whatever the form posts arrives as
        ''' free text here. A switch to a drop-down in the markup must be matched by changing the
        ''' cast type.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "DepartmentCode". Whether the text names a real department is not
                ' checked here; this getter only returns the text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for DepartmentCode, first of its five.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "DepartmentCodeRequiredFieldValidator" is 14 + 22 = 36 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for DepartmentCode. It stays a separate lookup, so
        ''' removing it from the markup affects only this property.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' This cast would also have to change if the markup replaced the max-length
                ' validator with another validator type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for DepartmentCode, third in the group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "DepartmentCodeFieldValueValidator", and it is returned as the live
                ' control from the tree.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for DepartmentCode.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' If this ID is absent from the markup, DepartmentCodeCustomValidator is still
                ' found, because its key is a different string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for DepartmentCode, the last of its group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "DepartmentCodeCustomValidator". Callers must check the result for
                ' Nothing before using it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the CurrentPositionID label, found on "CurrentPositionIDLabel". The "ID" in the
        ''' key is upper case, and the markup ID must use that exact spelling.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal. A change to its caption does not touch the
                ' CurrentPositionID input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CurrentPositionID is a text box, like DepartmentCode, so its value is typed text rather
        ''' than a chosen list entry.
        ''' </summary>
        Public ReadOnly Property CurrentPositionID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "CurrentPositionID". The value stays text in the box; this getter
                ' does no conversion to a number or to a position.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionID"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for CurrentPositionID, first of five.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "CurrentPositionIDRequiredFieldValidator" is 17 + 22 = 39 characters
                ' long.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for CurrentPositionID.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' A type mismatch under this ID surfaces as InvalidCastException from this getter
                ' the first time any code reads it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for CurrentPositionID, third in the group.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CurrentPositionIDFieldValueValidator", with the same suffix as every
                ' other field-value key in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for CurrentPositionID.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key "CurrentPositionIDRecordControlCustomValidator" is 17 + 28 = 45
                ' characters, and every one must match the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for CurrentPositionID, the last of the five.
        ''' </summary>
        Public ReadOnly Property CurrentPositionIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CurrentPositionIDCustomValidator". Nothing passes through unchanged
                ' when the markup omits it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPositionIDCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the WageType label, found on "WageTypeLabel".
        ''' </summary>
        Public ReadOnly Property WageTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label lookup is independent of the input, so the caption and the value can
                ' be handled separately.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' WageType is also a text box. The allowed values are not fixed by anything in this
        ''' control.
        ''' </summary>
        Public ReadOnly Property WageType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "WageType". The control is a FieldValueTextBox, so any change to a
                ' list control in the markup needs a matching cast change here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageType"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for WageType, first of its five.
        ''' </summary>
        Public ReadOnly Property WageTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "WageTypeRequiredFieldValidator" is 8 + 22 = 30 characters, the same
                ' length as the FullName key, since both prefixes have eight letters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for WageType.
        ''' </summary>
        Public ReadOnly Property WageTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "WageTypeTextBoxMaxLengthValidator". The cast fails for any control
                ' under it that is not of this type or a subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for WageType, third in its group.
        ''' </summary>
        Public ReadOnly Property WageTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The live control is returned, so adjustments made through it act on the
                ' validator in the tree.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for WageType.
        ''' </summary>
        Public ReadOnly Property WageTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "WageTypeRecordControlCustomValidator"; it is distinct from
                ' "WageTypeCustomValidator" by the inserted "RecordControl".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for WageType, the last of the group.
        ''' </summary>
        Public ReadOnly Property WageTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "WageTypeCustomValidator". A rename on only one side, markup or code,
                ' breaks this property alone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WageTypeCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Notes label, found on "NotesLabel".
        ''' </summary>
        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' It is returned as a Literal, and a Nothing result has to be handled by the
                ' caller before use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Notes input. It has its own label and five validators like the shorter fields; nothing
        ''' here sets a different type for longer text.
        ''' </summary>
        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Notes". A multi-line text box in the markup still casts here, as
                ' long as the control is a FieldValueTextBox or derives from it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Notes, first of its five.
        ''' </summary>
        Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "NotesRequiredFieldValidator" is 5 + 22 = 27 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Notes. Longer text runs into the same kind of
        ''' validator as the short fields; only the limit configured on it can differ.
        ''' </summary>
        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "NotesTextBoxMaxLengthValidator", and the cast to
                ' TextBoxMaxLengthValidator throws on any other type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Notes, third of five.
        ''' </summary>
        Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "NotesFieldValueValidator". This validator is found on its own, apart
                ' from the Notes text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Notes.
        ''' </summary>
        Public ReadOnly Property NotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "NotesRecordControlCustomValidator". The cast returns the
                ' RecordControlCustomValidator type directly to callers.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Notes, the last of the group.
        ''' </summary>
        Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "NotesCustomValidator". Every read repeats the search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the MaritalStatus label, found on "MaritalStatusLabel".
        ''' </summary>
        Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal and never cached, the same as the labels
                ' above it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' MaritalStatus is a text box rather than a drop-down, so its value is whatever text is
        ''' posted.
        ''' </summary>
        Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "MaritalStatus". The value is free text in a FieldValueTextBox; this
                ' getter fixes no set of allowed values.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for MaritalStatus, first of five.
        ''' </summary>
        Public ReadOnly Property MaritalStatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "MaritalStatusRequiredFieldValidator" is 13 + 22 = 35 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for MaritalStatus.
        ''' </summary>
        Public ReadOnly Property MaritalStatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' If the control under this ID is not a TextBoxMaxLengthValidator, this getter
                ' throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for MaritalStatus, third in the group.
        ''' </summary>
        Public ReadOnly Property MaritalStatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "MaritalStatusFieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for MaritalStatus.
        ''' </summary>
        Public ReadOnly Property MaritalStatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "MaritalStatusRecordControlCustomValidator". It can be removed from
                ' the markup without touching the plain custom validator's lookup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for MaritalStatus, the last of five.
        ''' </summary>
        Public ReadOnly Property MaritalStatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "MaritalStatusCustomValidator", and a missing control yields Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Gender label, found on "GenderLabel".
        ''' </summary>
        Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up apart from the Gender input, so either can be absent
                ' without affecting the other property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Gender is a text box as well; no fixed list of values is tied to it here.
        ''' </summary>
        Public ReadOnly Property Gender() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Gender". The control holds text; this getter limits neither the
                ' values nor their spelling.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Gender"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Gender, first of five.
        ''' </summary>
        Public ReadOnly Property GenderRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "GenderRequiredFieldValidator" is 6 + 22 = 28 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Gender.
        ''' </summary>
        Public ReadOnly Property GenderTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "GenderTextBoxMaxLengthValidator". The cast type has to track the
                ' markup control type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Gender, third of the group.
        ''' </summary>
        Public ReadOnly Property GenderFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "GenderFieldValueValidator". The returned reference is the tree's own
                ' object.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Gender.
        ''' </summary>
        Public ReadOnly Property GenderRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "GenderRecordControlCustomValidator", a different string from the
                ' plain custom key, so the two never return the same control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Gender, the last of its group.
        ''' </summary>
        Public ReadOnly Property GenderCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "GenderCustomValidator". Callers test the result for Nothing before
                ' using it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the BloodType label, found on "BloodTypeLabel".
        ''' </summary>
        Public ReadOnly Property BloodTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal. A change to the caption does not touch the
                ' value in BloodType.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' BloodType is a text box with the standard five validators.
        ''' </summary>
        Public ReadOnly Property BloodType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "BloodType". The value is held as text, and this getter applies no
                ' list of allowed entries.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodType"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for BloodType, first of five.
        ''' </summary>
        Public ReadOnly Property BloodTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "BloodTypeRequiredFieldValidator" is 9 + 22 = 31 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for BloodType.
        ''' </summary>
        Public ReadOnly Property BloodTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "BloodTypeTextBoxMaxLengthValidator". A wrong type under this ID
                ' throws on every read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for BloodType, third in its group.
        ''' </summary>
        Public ReadOnly Property BloodTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "BloodTypeFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for BloodType.
        ''' </summary>
        Public ReadOnly Property BloodTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "BloodTypeRecordControlCustomValidator", 9 + 28 = 37 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for BloodType, the last of five.
        ''' </summary>
        Public ReadOnly Property BloodTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "BloodTypeCustomValidator". Nothing comes back unchanged when the
                ' control is absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the BirthDate label, found on "BirthDateLabel".
        ''' </summary>
        Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up apart from the date box and its picker link, so it is
                ' still found if either of those is absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' BirthDate is held as text in a FieldValueTextBox and paired with the picker link further
        ''' down.
        ''' </summary>
        Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "BirthDate". Like the hiring dates, nothing in this getter parses the
                ' text as a date.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for BirthDate, first of five.
        ''' </summary>
        Public ReadOnly Property BirthDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "BirthDateRequiredFieldValidator" is 9 + 22 = 31 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for BirthDate, which treats the date as text of bounded
        ''' length.
        ''' </summary>
        Public ReadOnly Property BirthDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "BirthDateTextBoxMaxLengthValidator", cast the same way as for the
                ' plain text fields.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for BirthDate, third of the group.
        ''' </summary>
        Public ReadOnly Property BirthDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "BirthDateFieldValueValidator". A wrong type under it raises
                ' InvalidCastException here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for BirthDate.
        ''' </summary>
        Public ReadOnly Property BirthDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "BirthDateRecordControlCustomValidator", and the result is returned
                ' as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for BirthDate, last before the picker link.
        ''' </summary>
        Public ReadOnly Property BirthDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "BirthDateCustomValidator". Because the class keeps no state, the
                ' markup can change between requests without stale references.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' BirthDate is the third field with a picker link. Like the hiring dates, the date itself
        ''' is held in a FieldValueTextBox as text.
        ''' </summary>
        Public ReadOnly Property BirthDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' The key is "BirthDateFvDsHyperLink". If the markup removes the link, this getter
                ' returns whatever the search yields, and the date box and its validators are
                ' still found.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateFvDsHyperLink"),  _
                    FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' This is the Hobbys label, found on "HobbysLabel".
        ''' </summary>
        Public ReadOnly Property HobbysLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, with the same spelling of the field prefix
                ' as the rest of the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Hobbys is spelled this way in every ID of this group. Changing the spelling in the
        ''' markup or here, but not in both, breaks the lookup for that control alone.
        ''' </summary>
        Public ReadOnly Property Hobbys() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Hobbys". The control is a FieldValueTextBox, and this getter does
                ' nothing with its text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hobbys"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Hobbys, first of five.
        ''' </summary>
        Public ReadOnly Property HobbysRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "HobbysRequiredFieldValidator" is 6 + 22 = 28 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Hobbys.
        ''' </summary>
        Public ReadOnly Property HobbysTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "HobbysTextBoxMaxLengthValidator". The cast accepts this type or a
                ' subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Hobbys, third in the group.
        ''' </summary>
        Public ReadOnly Property HobbysFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HobbysFieldValueValidator", returned as the tree's own control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Hobbys.
        ''' </summary>
        Public ReadOnly Property HobbysRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "HobbysRecordControlCustomValidator". It never resolves to the plain
                ' custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Hobbys, the last of five.
        ''' </summary>
        Public ReadOnly Property HobbysCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "HobbysCustomValidator". A missing control gives Nothing to the
                ' caller.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HobbysCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Street label, found on "StreetLabel".
        ''' </summary>
        Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Like the other address labels, it is looked up independently of its input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Street input. It is the first of the address fields, each of which has a label, an input
        ''' and validators.
        ''' </summary>
        Public ReadOnly Property Street() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Street". The text box value is returned as the control itself, with
                ' no change made by this getter.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Street, first of five.
        ''' </summary>
        Public ReadOnly Property StreetRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "StreetRequiredFieldValidator" is 6 + 22 = 28 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Street.
        ''' </summary>
        Public ReadOnly Property StreetTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "StreetTextBoxMaxLengthValidator". A type mismatch throws
                ' InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Street, third in its group.
        ''' </summary>
        Public ReadOnly Property StreetFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "StreetFieldValueValidator", and the result is the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Street.
        ''' </summary>
        Public ReadOnly Property StreetRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "StreetRecordControlCustomValidator". It is separate from the plain
                ' custom key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Street, the last of five.
        ''' </summary>
        Public ReadOnly Property StreetCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "StreetCustomValidator". Every read performs a new search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Apartment label, found on "ApartmentLabel".
        ''' </summary>
        Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, independent of the Apartment input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Apartment input. It has its own full set of validators, separate from Street.
        ''' </summary>
        Public ReadOnly Property Apartment() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Apartment". This getter ties the value to Street in no way.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Apartment"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Apartment, first of five.
        ''' </summary>
        Public ReadOnly Property ApartmentRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "ApartmentRequiredFieldValidator" is 9 + 22 = 31 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Apartment.
        ''' </summary>
        Public ReadOnly Property ApartmentTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "ApartmentTextBoxMaxLengthValidator", cast to its BaseClasses type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Apartment, third of the group.
        ''' </summary>
        Public ReadOnly Property ApartmentFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "ApartmentFieldValueValidator". The control is found on its own
                ' search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Apartment.
        ''' </summary>
        Public ReadOnly Property ApartmentRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "ApartmentRecordControlCustomValidator", 9 + 28 = 37 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Apartment, the last of five.
        ''' </summary>
        Public ReadOnly Property ApartmentCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "ApartmentCustomValidator". Nothing passes to the caller if it is
                ' absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the City label, found on "CityLabel".
        ''' </summary>
        Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label lookup stands apart from City and its validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' City input. It is the last address text box before the State drop-down.
        ''' </summary>
        Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "City". It is returned as a FieldValueTextBox, while State next to it
                ' is a drop-down.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for City, first of five.
        ''' </summary>
        Public ReadOnly Property CityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "CityRequiredFieldValidator" is 4 + 22 = 26 characters, the shortest
                ' required-validator key in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for City.
        ''' </summary>
        Public ReadOnly Property CityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "CityTextBoxMaxLengthValidator". A wrong type under it throws on each
                ' read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for City, third in the group.
        ''' </summary>
        Public ReadOnly Property CityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CityFieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for City.
        ''' </summary>
        Public ReadOnly Property CityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CityRecordControlCustomValidator". It is distinct from
                ' "CityCustomValidator".
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for City, the last of five.
        ''' </summary>
        Public ReadOnly Property CityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CityCustomValidator". Callers check for Nothing before use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the State label, found on "StateLabel". Its type does not depend on the input's
        ''' control type.
        ''' </summary>
        Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The State label is a Literal, like every other label, even though its input is a
                ' drop-down.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' State is the only field bound to a FieldValueDropDown; every other input here is a
        ''' FieldValueTextBox. If the markup control type changes for State, or for any other field,
        ''' the cast type here must change with it, or the getter throws.
        ''' </summary>
        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The key is "State". Code that reads the choice works with the drop-down control
                ' returned here, not with a text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' State has no TextBoxMaxLengthValidator property, because its input is a drop-down. Its
        ''' remaining four validators follow the same pattern as the text fields.
        ''' </summary>
        Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "StateRequiredFieldValidator" is 5 + 22 = 27 characters. This is the
                ' first of State's four validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is State's second validator. With no max-length validator in the group, the
        ''' field-value validator comes directly after the required one.
        ''' </summary>
        Public ReadOnly Property StateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "StateFieldValueValidator", cast to FieldValueValidator like the text
                ' fields' validators.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for State, third of its four.
        ''' </summary>
        Public ReadOnly Property StateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "StateRecordControlCustomValidator". A drop-down input does not
                ' change how this validator is found.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for State, the last of four.
        ''' </summary>
        Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "StateCustomValidator". A missing control yields Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Country label, found on "CountryLabel".
        ''' </summary>
        Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal and looked up independently of the Country
                ' input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Country is a text box even though State beside it is a drop-down. Each lookup casts to
        ''' its own type.
        ''' </summary>
        Public ReadOnly Property Country() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Country". If the markup changes Country to a drop-down like State,
                ' this cast must change to FieldValueDropDown.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Country"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Country, first of five.
        ''' </summary>
        Public ReadOnly Property CountryRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "CountryRequiredFieldValidator" is 7 + 22 = 29 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Country, which State has no equivalent of.
        ''' </summary>
        Public ReadOnly Property CountryTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "CountryTextBoxMaxLengthValidator". The cast needs this type or a
                ' subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Country, third in its group.
        ''' </summary>
        Public ReadOnly Property CountryFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CountryFieldValueValidator", returned as the tree's own control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Country.
        ''' </summary>
        Public ReadOnly Property CountryRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CountryRecordControlCustomValidator". It never reaches the plain
                ' custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Country, the last of five.
        ''' </summary>
        Public ReadOnly Property CountryCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CountryCustomValidator". Each read searches again.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the Zip label, found on "ZipLabel".
        ''' </summary>
        Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up apart from Zip, so either can be missing without
                ' affecting the other property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Zip input. It comes with the full set of five validators, including max length.
        ''' </summary>
        Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "Zip". The value stays text; this getter applies no postal format.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for Zip, first of five.
        ''' </summary>
        Public ReadOnly Property ZipRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "ZipRequiredFieldValidator" is 3 + 22 = 25 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Zip.
        ''' </summary>
        Public ReadOnly Property ZipTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "ZipTextBoxMaxLengthValidator". A wrong control type under it throws
                ' InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Zip, third of five.
        ''' </summary>
        Public ReadOnly Property ZipFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "ZipFieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Zip.
        ''' </summary>
        Public ReadOnly Property ZipRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "ZipRecordControlCustomValidator", 3 + 28 = 31 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for Zip, the last of the group.
        ''' </summary>
        Public ReadOnly Property ZipCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "ZipCustomValidator". Nothing comes back if it is absent from the
                ' markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the OfficePhone label, found on "OfficePhoneLabel".
        ''' </summary>
        Public ReadOnly Property OfficePhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, independent of the phone input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' OfficePhone, HomePhone and CellPhone share one type. Their IDs are the only thing that
        ''' tells them apart here.
        ''' </summary>
        Public ReadOnly Property OfficePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "OfficePhone". The number is text in the box; this getter does no
                ' formatting or checking.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhone"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for OfficePhone, first of five.
        ''' </summary>
        Public ReadOnly Property OfficePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "OfficePhoneRequiredFieldValidator" is 11 + 22 = 33 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for OfficePhone.
        ''' </summary>
        Public ReadOnly Property OfficePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "OfficePhoneTextBoxMaxLengthValidator". The cast accepts this type or
                ' a subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for OfficePhone, third of the group.
        ''' </summary>
        Public ReadOnly Property OfficePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "OfficePhoneFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for OfficePhone.
        ''' </summary>
        Public ReadOnly Property OfficePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "OfficePhoneRecordControlCustomValidator". It is distinct from the
                ' plain custom key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for OfficePhone, the last of five.
        ''' </summary>
        Public ReadOnly Property OfficePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "OfficePhoneCustomValidator". Callers must handle Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the PhoneExt label, found on "PhoneExtLabel".
        ''' </summary>
        Public ReadOnly Property PhoneExtLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up independently of both PhoneExt and OfficePhone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' PhoneExt is a separate input with its own validators, not part of OfficePhone. Clearing
        ''' one leaves the other's lookups unchanged.
        ''' </summary>
        Public ReadOnly Property PhoneExt() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "PhoneExt". It does not contain "OfficePhone", so the extension and
                ' the phone number are reached through unrelated keys.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExt"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for PhoneExt, first of five.
        ''' </summary>
        Public ReadOnly Property PhoneExtRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "PhoneExtRequiredFieldValidator" is 8 + 22 = 30 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for PhoneExt.
        ''' </summary>
        Public ReadOnly Property PhoneExtTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "PhoneExtTextBoxMaxLengthValidator". A type mismatch throws on each
                ' read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for PhoneExt, third in its group.
        ''' </summary>
        Public ReadOnly Property PhoneExtFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "PhoneExtFieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for PhoneExt.
        ''' </summary>
        Public ReadOnly Property PhoneExtRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "PhoneExtRecordControlCustomValidator". It never reaches the plain
                ' custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for PhoneExt, the last of five.
        ''' </summary>
        Public ReadOnly Property PhoneExtCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "PhoneExtCustomValidator". Nothing passes through if it is absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the HomePhone label, found on "HomePhoneLabel".
        ''' </summary>
        Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, separate from the HomePhone input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' HomePhone has the usual seven lookups: the label, the input and five validators. None of
        ''' them is shared with the other phone fields.
        ''' </summary>
        Public ReadOnly Property HomePhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "HomePhone". Swapping this ID with another phone's ID in the markup
                ' still casts, because all the phone inputs are the same type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhone"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for HomePhone, first of five.
        ''' </summary>
        Public ReadOnly Property HomePhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "HomePhoneRequiredFieldValidator" is 9 + 22 = 31 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for HomePhone.
        ''' </summary>
        Public ReadOnly Property HomePhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "HomePhoneTextBoxMaxLengthValidator", cast to its BaseClasses type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for HomePhone, third in the group.
        ''' </summary>
        Public ReadOnly Property HomePhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "HomePhoneFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for HomePhone.
        ''' </summary>
        Public ReadOnly Property HomePhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "HomePhoneRecordControlCustomValidator", 9 + 28 = 37 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for HomePhone, the last of five.
        ''' </summary>
        Public ReadOnly Property HomePhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "HomePhoneCustomValidator". A missing control yields Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the CellPhone label, found on "CellPhoneLabel".
        ''' </summary>
        Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up apart from the CellPhone input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CellPhone has the same seven lookups as HomePhone, each on a key starting with
        ''' "CellPhone".
        ''' </summary>
        Public ReadOnly Property CellPhone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "CellPhone". The text box is returned without any change to its
                ' value.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhone"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for CellPhone, first of five.
        ''' </summary>
        Public ReadOnly Property CellPhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "CellPhoneRequiredFieldValidator" is 9 + 22 = 31 characters, the same
                ' length as HomePhone's key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for CellPhone.
        ''' </summary>
        Public ReadOnly Property CellPhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "CellPhoneTextBoxMaxLengthValidator". A wrong type throws
                ' InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for CellPhone, third of the group.
        ''' </summary>
        Public ReadOnly Property CellPhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "CellPhoneFieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for CellPhone.
        ''' </summary>
        Public ReadOnly Property CellPhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "CellPhoneRecordControlCustomValidator". It is distinct from the
                ' plain custom key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for CellPhone, the last of five.
        ''' </summary>
        Public ReadOnly Property CellPhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "CellPhoneCustomValidator". Callers check the result for Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the EMail label, found on "EMailLabel". Both E and M are upper case in the key,
        ''' and the markup ID must use the same case.
        ''' </summary>
        Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, independent of the EMail input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' EMail input. It is a plain FieldValueTextBox, and this control adds no format check
        ''' beyond the five validators found by ID.
        ''' </summary>
        Public ReadOnly Property EMail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "EMail". The address reaches callers as text in the box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMail"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for EMail, first of five.
        ''' </summary>
        Public ReadOnly Property EMailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "EMailRequiredFieldValidator" is 5 + 22 = 27 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for EMail.
        ''' </summary>
        Public ReadOnly Property EMailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EMailTextBoxMaxLengthValidator". The cast needs this type or a
                ' subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for EMail, third of five.
        ''' </summary>
        Public ReadOnly Property EMailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "EMailFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for EMail.
        ''' </summary>
        Public ReadOnly Property EMailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "EMailRecordControlCustomValidator". It never resolves to the plain
                ' custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for EMail, the last of five.
        ''' </summary>
        Public ReadOnly Property EMailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "EMailCustomValidator". Nothing passes through when it is absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the EmergencyContactName label, found on "EmergencyContactNameLabel".
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal and looked up independently of the input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' EmergencyContactName input. It is the first of the emergency group.
        ''' </summary>
        Public ReadOnly Property EmergencyContactName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "EmergencyContactName". This getter ties it to the emergency phones
                ' in no way.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactName"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for EmergencyContactName, first of five.
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "EmergencyContactNameRequiredFieldValidator" is 20 + 22 = 42 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for EmergencyContactName.
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EmergencyContactNameTextBoxMaxLengthValidator". A type mismatch
                ' throws here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for EmergencyContactName, third of the group.
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "EmergencyContactNameFieldValueValidator", returned as the live
                ' control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for EmergencyContactName.
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key "EmergencyContactNameRecordControlCustomValidator" is 20 + 28 = 48
                ' characters, one of the longest keys here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for EmergencyContactName, the last of five.
        ''' </summary>
        Public ReadOnly Property EmergencyContactNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "EmergencyContactNameCustomValidator". A missing control yields
                ' Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyContactNameCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the EmergencyPhone1 label. Its key "EmergencyPhone1Label" carries the digit
        ''' before "Label".
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up apart from the first emergency phone input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1Label"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' EmergencyPhone1 and EmergencyPhone2 have the same type, and their IDs differ only by the
        ''' digit. If the markup swaps them, both casts still succeed and the values land in the
        ''' wrong property with no error.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "EmergencyPhone1". The value is returned as the text box, unchanged.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for EmergencyPhone1, first of five.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "EmergencyPhone1RequiredFieldValidator" is 15 + 22 = 37 characters, and
                ' the digit sits at position 15.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1RequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for EmergencyPhone1.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EmergencyPhone1TextBoxMaxLengthValidator". The cast needs this type
                ' or a subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1TextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for EmergencyPhone1, third in the group.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "EmergencyPhone1FieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1FieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for EmergencyPhone1.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "EmergencyPhone1RecordControlCustomValidator". It is distinct from
                ' the plain custom key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1RecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for EmergencyPhone1, the last of five.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "EmergencyPhone1CustomValidator". Callers must handle Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone1CustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the EmergencyPhone2 label, found on "EmergencyPhone2Label".
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2Label() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, separate from the second phone input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2Label"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' This is the second emergency phone. Its five validators carry the digit in their IDs
        ''' too, so each one pairs with this input and not with the first phone.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "EmergencyPhone2". Changing the digit to 1 here would return the
                ' first phone's box, and the cast would not notice.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for EmergencyPhone2, first of five.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "EmergencyPhone2RequiredFieldValidator" is 37 characters, equal in
                ' length to the EmergencyPhone1 key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2RequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for EmergencyPhone2.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EmergencyPhone2TextBoxMaxLengthValidator". A wrong type throws
                ' InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2TextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for EmergencyPhone2, third of the group.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "EmergencyPhone2FieldValueValidator", returned as the live control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2FieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for EmergencyPhone2.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "EmergencyPhone2RecordControlCustomValidator". It never reaches the
                ' plain custom validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2RecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for EmergencyPhone2, the last of five.
        ''' </summary>
        Public ReadOnly Property EmergencyPhone2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "EmergencyPhone2CustomValidator". Nothing passes through if it is
                ' absent.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyPhone2CustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the EmergencyNote label, found on "EmergencyNoteLabel".
        ''' </summary>
        Public ReadOnly Property EmergencyNoteLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up independently of the EmergencyNote input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' EmergencyNote input. It has the same validator set as the emergency phone fields.
        ''' </summary>
        Public ReadOnly Property EmergencyNote() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "EmergencyNote". The text is returned as the box itself, with no
                ' processing in this getter.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNote"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for EmergencyNote, first of five.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "EmergencyNoteRequiredFieldValidator" is 13 + 22 = 35 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for EmergencyNote.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "EmergencyNoteTextBoxMaxLengthValidator", cast to its BaseClasses
                ' type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for EmergencyNote, third in the group.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "EmergencyNoteFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for EmergencyNote.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "EmergencyNoteRecordControlCustomValidator", 13 + 28 = 41 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for EmergencyNote, the last of five.
        ''' </summary>
        Public ReadOnly Property EmergencyNoteCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "EmergencyNoteCustomValidator". A missing control yields Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmergencyNoteCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the MedicalInformation label, found on "MedicalInformationLabel".
        ''' </summary>
        Public ReadOnly Property MedicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is returned as a Literal, apart from the input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' MedicalInformation input. It is looked up and validated like the other text fields.
        ''' </summary>
        Public ReadOnly Property MedicalInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "MedicalInformation". This getter only finds the text box and hands
                ' it back unchanged.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformation"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for MedicalInformation, first of five.
        ''' </summary>
        Public ReadOnly Property MedicalInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "MedicalInformationRequiredFieldValidator" is 18 + 22 = 40 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for MedicalInformation.
        ''' </summary>
        Public ReadOnly Property MedicalInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "MedicalInformationTextBoxMaxLengthValidator". A type mismatch throws
                ' on each read.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for MedicalInformation, third of the group.
        ''' </summary>
        Public ReadOnly Property MedicalInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "MedicalInformationFieldValueValidator", returned as the live
                ' control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for MedicalInformation.
        ''' </summary>
        Public ReadOnly Property MedicalInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key is "MedicalInformationRecordControlCustomValidator". It is distinct from
                ' the plain custom key.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for MedicalInformation, the last of five.
        ''' </summary>
        Public ReadOnly Property MedicalInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "MedicalInformationCustomValidator". Callers check for Nothing before
                ' use.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the OtherInformation label, found on "OtherInformationLabel".
        ''' </summary>
        Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The label is looked up independently of the final input.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"),  _
                    BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' OtherInformation input. It is the last field on the form and follows the same
        ''' five-validator pattern.
        ''' </summary>
        Public ReadOnly Property OtherInformation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The key is "OtherInformation". It is returned as a FieldValueTextBox with no
                ' change to its text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformation"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required validator for OtherInformation, first of five.
        ''' </summary>
        Public ReadOnly Property OtherInformationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The key "OtherInformationRequiredFieldValidator" is 16 + 22 = 38 characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRequiredFieldValidator"),  _
                    BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for OtherInformation.
        ''' </summary>
        Public ReadOnly Property OtherInformationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The key is "OtherInformationTextBoxMaxLengthValidator". The cast needs this type
                ' or a subclass.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationTextBoxMaxLengthValidator"),  _
                    BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for OtherInformation, third of five.
        ''' </summary>
        Public ReadOnly Property OtherInformationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' The key is "OtherInformationFieldValueValidator", found on its own search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationFieldValueValidator"),  _
                    BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for OtherInformation.
        ''' </summary>
        Public ReadOnly Property OtherInformationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The key "OtherInformationRecordControlCustomValidator" is 16 + 28 = 44
                ' characters.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationRecordControlCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the custom validator for OtherInformation, the last lookup property before
        ''' GetRecord.
        ''' </summary>
        Public ReadOnly Property OtherInformationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The key is "OtherInformationCustomValidator". As with every getter here, a
                ' missing control yields Nothing and a wrong type throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationCustomValidator"),  _
                    BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the record behind this form, typed as EmployeeRecord. readWrite goes to
        ''' GetRecordData unchanged, and GetRecordData decides what it changes.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As EmployeeRecord
            ' If GetRecordData yields Nothing, Nothing comes back. If it yields a record of
            ' another type, the cast throws InvalidCastException instead of returning Nothing.
            Return CType(Me.GetRecordData(readWrite), EmployeeRecord)
        End Function

        ''' <summary>
        ''' Shadows hides the inherited Page only when the call goes through an
        ''' EmployeeRecordControl reference. Code that holds this control as a base type still gets
        ''' the plain Page. Both return the same object; only the static type differs.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' The cast throws InvalidCastException when the hosting page does not derive from
                ' BasePage. Before the control is added to a page, MyBase.Page is Nothing, and
                ' Nothing is returned.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
