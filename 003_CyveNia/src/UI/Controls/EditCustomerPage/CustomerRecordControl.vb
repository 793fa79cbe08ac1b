Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports CyveNia.Business

Namespace UI.Controls.EditCustomerPage

''' <summary>
''' When the control is dropped from the toolbox, ToolboxData replaces {0} with the tag prefix
''' registered for the assembly. PersistChildren(True) keeps nested markup as child controls rather
''' than as properties.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:CustomerRecordControl runat=server></{0}:CustomerRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class CustomerRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Hookups run once per instance, from the constructor. AddSpecialEventHookUps is Public,
        ''' so calling it again would attach each handler a second time and make it fire twice.
        ''' </summary>
        Public Sub New()
            ' New calls this only after the implicit MyBase.New has finished, so any handler
            ' attached here can rely on whatever state the base constructor sets up. Since the
            ' call sits inside New, each handler is in place before the control takes part in any
            ' page event. No other member of this class calls the method, so within this class
            ' each hookup is attached once per instance.
            AddSpecialEventHookUps()
        End Sub

        ' Event Handlers

        Public Sub AddSpecialEventHookUps()
			' Add any special events that need to be tied to event handlers on this control here.
        End Sub

#Region "Helper Properties"

        ''' <summary>
        ''' Every accessor below searches the control tree by ID on each read and keeps nothing. A
        ''' caller that uses one control several times in a row should hold it in a local. If the
        ''' search returns Nothing, the property returns Nothing. If a control of another type
        ''' carries the ID, CType throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property CustomerDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Like each accessor in this region, the getter makes one FindControlRecursively
                ' call starting from Me and casts the result. The full BaseClasses path keeps this
                ' Image apart from System.Web.UI.WebControls.Image, which the Imports at the top
                ' also bring into scope. The markup control must therefore be the BaseClasses
                ' Image or a class derived from it, since CType accepts derived types.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogIcon"),BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' CustomerDialogTitle and CustomerDialogIcon are the only two accessors whose IDs are not
        ''' built from a record field name. They sit outside the caption, input and validator
        ''' pattern that every later group follows. Two reads of this property find the same control
        ''' object, so a value set through one read is visible through the next.
        ''' </summary>
        Public ReadOnly Property CustomerDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' When no control carries this ID, the cast receives Nothing and passes it on
                ' without error, because CType from Nothing to a class type yields Nothing. The
                ' failure shows up later instead, as a NullReferenceException at the first member
                ' the caller touches on the result. Checking the result for Nothing before use
                ' keeps the failure at the point where the lookup failed.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogTitle"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each field uses the same ID pattern: "&lt;Field&gt;Label" for the caption,
        ''' "&lt;Field&gt;" for the input, and "&lt;Field&gt;" plus the validator type for each
        ''' validator. The property name, the ID string and the ID in the markup must stay in step
        ''' character for character. Changing only one of them breaks the lookup.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The caption and the input are two separate controls found by two separate
                ' searches. If the input's ID is renamed in the markup but this caption's ID is
                ' not, CustomerCodeLabel is still found while CustomerCode returns Nothing. A
                ' half-done rename therefore shows the caption on the page with no working input
                ' accessor behind it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Text fields such as CustomerCode have five validator accessors. The
        ''' RecordControlCustomValidator and the plain CustomValidator are separate controls with
        ''' separate IDs, so markup must carry both IDs for both accessors to find anything.
        ''' </summary>
        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Worked count: code that reads CustomerCode and then each of its five validator
                ' accessors walks the control tree six times, once per property, because nothing
                ' is stored between reads. Each read of this property returns the same text box as
                ' long as the tree has not changed. The result is typed FieldValueTextBox, so its
                ' members are reachable without a further cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		''' <summary>
		''' RequiredFieldValidator also names a class in System.Web.UI.WebControls, which this file
		''' imports; the full BaseClasses path selects the BaseClasses class. A validator placed in
		''' the markup from the System.Web class passes this cast only if its class also derives
		''' from the BaseClasses one.
		''' </summary>
		Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		''' <summary>
		''' Nothing in this class sets or reads a maximum length. The accessor only hands back the
		''' validator control, so any limit comes from the validator's own settings, not from a
		''' value held here.
		''' </summary>
		Public ReadOnly Property CustomerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        ''' <summary>
        ''' This validator, like each validator accessor, is found on its own and independently of
        ''' the CustomerCode input. This class never links a validator to the input it checks, so
        ''' finding the validator says nothing about whether the input is present.
        ''' </summary>
        Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		''' <summary>
		''' The ID string here differs from the one in CustomerCodeCustomValidator only by the
		''' inserted "RecordControl", and the return types differ as well. A typo that drops
		''' "RecordControl" from this string would aim the search at the other validator's ID. The
		''' two properties would then look for the same control under two different types.
		''' </summary>
		Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        ''' <summary>
        ''' This is the BaseClasses CustomValidator. The full path keeps it apart from
        ''' System.Web.UI.WebControls.CustomValidator, which the Imports also bring in.
        ''' RequiredFieldValidator, CustomValidator, Literal and Image are the types in this region
        ''' that share a name with a System.Web class.
        ''' </summary>
        Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CustomerTitle repeats the CustomerCode layout: one caption, one FieldValueTextBox and
        ''' five validator accessors. The order of the property declarations has no effect at
        ''' runtime. Each getter performs its own search and none reads another, so the groups can
        ''' be reordered freely.
        ''' </summary>
        Public ReadOnly Property CustomerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CustomerCode and CustomerTitle both return FieldValueTextBox, so a helper written for
        ''' one text input can take either accessor's result with no cast. Each input is still a
        ''' distinct control with its own ID.
        ''' </summary>
        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		''' <summary>
		''' Each validator accessor in this group is reached by its full ID, for example
		''' "CustomerTitle" plus "RequiredFieldValidator". The input's own ID is a prefix of every
		''' validator ID in the group. The IDs are separate strings, though, so changing the input's
		''' ID does not change theirs.
		''' </summary>
		Public ReadOnly Property CustomerTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CustomerTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CategoryID keeps the same caption ID shape, the field name plus "Label", even though its
        ''' input is a dropdown. Within this group only the input's return type and the set of
        ''' validator accessors differ from the text fields.
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CategoryID is a dropdown, so unlike the text fields it has no max-length validator
        ''' accessor. It has only the required, field-value and two custom validators.
        ''' </summary>
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast is to FieldValueDropDown. Markup that renders this field as a text box
                ' under the ID CategoryID makes this getter throw. CategoryIDLabel and the four
                ' validator accessors keep working in that case, because their IDs and types are
                ' unaffected.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"),BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

		''' <summary>
		''' The dropdown has a required-field validator accessor just as the text fields do. What it
		''' lacks is the max-length accessor.
		''' </summary>
		Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

        Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		''' <summary>
		''' CategoryID keeps both custom validator accessors, the record-control one and the plain
		''' one, under separate IDs. A dropdown group in markup therefore needs both IDs present for
		''' both accessors to return anything.
		''' </summary>
		Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CategoryID is the only field here with an FvLlsHyperLink. Its ID is the field name with
        ''' the link type appended.
        ''' </summary>
        Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' FvLlsHyperLink is the only return type in the CategoryID group written without a
                ' namespace, so it resolves through this file's Imports or the enclosing
                ' namespace. An added Imports that brings a second type of the same name into
                ' scope would make the reference ambiguous, and the file would no longer compile.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"),FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The caption ID uses the same spelling as the input, "SalesRepresantative" plus "Label".
        ''' A spelling change for this field therefore has to cover all seven of its strings
        ''' together with the matching markup IDs.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The representative IDs are spelled exactly as written in these strings. The property
        ''' names, the ID strings and the markup must keep that same spelling.
        ''' </summary>
        Public ReadOnly Property SalesRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Example: an input whose ID differs from "SalesRepresantative" by even one letter
                ' is not found, and this getter returns Nothing. The caption and validators may
                ' still be found under their own IDs, so the page can look complete while this
                ' accessor fails.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property SalesRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property SalesRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property SalesRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property SalesRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property SalesRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' SupportRepresantative mirrors SalesRepresantative string for string, differing only in
        ''' the leading word. When one group is copied to make another, each of the seven ID strings
        ''' must be edited. A string left unchanged makes the copied property quietly return the
        ''' original group's control instead of its own.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Both representative inputs are FieldValueTextBox controls. Their values arrive as typed
        ''' text rather than as a choice from a list, as CategoryID's does.
        ''' </summary>
        Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property SupportRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property SupportRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property SupportRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property SupportRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property SupportRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CustomerType is a text box rather than a dropdown. Among the inputs here, only
        ''' CategoryID is a FieldValueDropDown and only UseCustomerTaxCode is a FieldValueCheckBox.
        ''' The other 21 inputs are FieldValueTextBox controls, each with the same five validator
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property CustomerType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property CustomerTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CustomerTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CustomerTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property WebPasswordLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' WebPassword is declared exactly like the other text inputs. Nothing in this class treats
        ''' it differently, so any difference in how its value is shown or handled lies outside
        ''' these accessors.
        ''' </summary>
        Public ReadOnly Property WebPassword() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPassword"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property WebPasswordRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property WebPasswordTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property WebPasswordFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property WebPasswordRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property WebPasswordCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Explanations has the same five validator accessors as the shorter text fields. The
        ''' accessors carry no size information, so the amount of text this field accepts is not set
        ''' anywhere in this class.
        ''' </summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CustomerSince holds a date as the text of a FieldValueTextBox. No member of this class
        ''' parses or formats that text, so the accessor returns the control and leaves any
        ''' conversion to the caller.
        ''' </summary>
        Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property CustomerSinceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		''' <summary>
		''' The date field has the same max-length accessor as the plain text fields. It is one of
		''' the 21 FieldValueTextBox inputs, and every one of them has the same set of five
		''' validator accessors.
		''' </summary>
		Public ReadOnly Property CustomerSinceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerSinceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CustomerSinceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CustomerSinceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CustomerSince, LastSaleDate and LastPaymentDate are the only fields with an
        ''' FvDsHyperLink. Each link's ID is the field name followed by "FvDsHyperLink".
        ''' </summary>
        Public ReadOnly Property CustomerSinceFvDsHyperLink() As FvDsHyperLink
            Get
                ' The link is found apart from the CustomerSince text box. If the link is removed
                ' from the markup, the field's seven other accessors keep working and only this
                ' one returns Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFvDsHyperLink"),FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property CurrencyLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Currency is a free-text FieldValueTextBox, not a list. Nothing in this class restricts
        ''' it to a set of values.
        ''' </summary>
        Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property CurrencyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CurrencyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CurrencyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CurrencyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CurrencyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Every ABNBranch ID begins with "ABN", for example "ABNLabel" and "ABNBranchLabel". A
        ''' find-and-replace on "ABN" meant to rename this field would also rewrite all seven
        ''' ABNBranch strings. Rename each field's strings on their own.
        ''' </summary>
        Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property ABNRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ABNTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property ABNFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property ABNRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property ABNCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' ABNBranch is a separate field with its own caption, input and five validators. Nothing
        ''' in this class ties its value to the ABN input.
        ''' </summary>
        Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property ABNBranchRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property ABNBranchTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property ABNBranchFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property ABNBranchRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property ABNBranchCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property GLIncomeAccountIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Though its name ends in ID, this input is a FieldValueTextBox, not a dropdown like
        ''' CategoryID. Its value is typed text, and no list of choices comes through this accessor.
        ''' TermsID and BankAccountID below are built the same way.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountID"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property GLIncomeAccountIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property GLIncomeAccountIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property GLIncomeAccountIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property GLIncomeAccountIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property GLIncomeAccountIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property TermsIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TermsID follows the text-field shape exactly. Switching it to a dropdown would mean
        ''' changing this return type and removing or keeping the max-length accessor to match the
        ''' markup, as the CategoryID group shows.
        ''' </summary>
        Public ReadOnly Property TermsID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsID"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property TermsIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property TermsIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property TermsIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property TermsIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property TermsIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property BankAccountIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' BankAccountID is found by the literal "BankAccountID". The return type and the ID string
        ''' are the only two things that tie this property to the markup.
        ''' </summary>
        Public ReadOnly Property BankAccountID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountID"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property BankAccountIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property BankAccountIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property BankAccountIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property BankAccountIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property BankAccountIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property TaxCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' "TaxCode" also occurs inside every UseCustomerTaxCode ID string. A text replace on
        ''' "TaxCode" would change both fields' IDs. The two fields are found independently, and
        ''' nothing here links the text box to the checkbox.
        ''' </summary>
        Public ReadOnly Property TaxCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCode"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property TaxCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property TaxCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property TaxCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property TaxCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property TaxCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The checkbox keeps its own caption accessor, built from the field name plus "Label", the
        ''' same as the text fields.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' UseCustomerTaxCode is a checkbox, so it has only three validator accessors: field-value,
        ''' record-control custom and custom. There is no required-field or max-length accessor for
        ''' it.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCode() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' The cast is to FieldValueCheckBox. This class has no required-field or
                ' max-length property for this field. Adding one means adding both the property
                ' here and a control with the matching ID in the markup, or the new getter will
                ' always return Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCode"),BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public ReadOnly Property UseCustomerTaxCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property UseCustomerTaxCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property UseCustomerTaxCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CreditLimitLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CreditLimit is entered as text. No member of this class converts it to a number, so
        ''' parsing and any range check happen outside these accessors.
        ''' </summary>
        Public ReadOnly Property CreditLimit() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimit"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property CreditLimitRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CreditLimitTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CreditLimitFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CreditLimitRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CreditLimitCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CurrentBalanceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CurrentBalance, TotalDeposits and HighestInvoiceAmount have FieldValueTextBox inputs
        ''' with the full validator set, the same as CreditLimit. Nothing in this class makes any of
        ''' them read-only or treats them differently from the editable fields.
        ''' </summary>
        Public ReadOnly Property CurrentBalance() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalance"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property CurrentBalanceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property CurrentBalanceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property CurrentBalanceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property CurrentBalanceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property CurrentBalanceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property TotalDepositsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TotalDeposits is found under its own seven IDs. None of them share a prefix with another
        ''' field's IDs, so a rename by text search on "TotalDeposits" touches only this group.
        ''' </summary>
        Public ReadOnly Property TotalDeposits() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDeposits"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property TotalDepositsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property TotalDepositsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property TotalDepositsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property TotalDepositsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property TotalDepositsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property LastSaleDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' LastSaleDate, like CustomerSince, carries a date as text in a FieldValueTextBox. It has
        ''' the full five validator accessors plus an FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property LastSaleDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDate"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property LastSaleDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property LastSaleDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property LastSaleDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property LastSaleDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property LastSaleDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the second of the three FvDsHyperLink accessors. Like the others, it is found
        ''' apart from its field's text box, so either control can be missing without affecting the
        ''' other's accessor.
        ''' </summary>
        Public ReadOnly Property LastSaleDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateFvDsHyperLink"),FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property LastPaymentDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' LastPaymentDate repeats the LastSaleDate layout exactly: caption, text box, five
        ''' validators and one FvDsHyperLink, for eight accessors in all.
        ''' </summary>
        Public ReadOnly Property LastPaymentDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDate"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property LastPaymentDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property LastPaymentDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property LastPaymentDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property LastPaymentDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property LastPaymentDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the three FvDsHyperLink accessors. Its return type is unqualified
        ''' like the other link types, so the same name resolution applies.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateFvDsHyperLink"),FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property HighestInvoiceAmountLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' HighestInvoiceAmount is the last field group. Adding a field means adding its accessors
        ''' in this region with IDs that match the new markup. No other member of this class lists
        ''' the fields, so GetRecord and Page need no change.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmount"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

		Public ReadOnly Property HighestInvoiceAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property HighestInvoiceAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
			End Get
		End Property

        Public ReadOnly Property HighestInvoiceAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

		Public ReadOnly Property HighestInvoiceAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
			End Get
		End Property

        Public ReadOnly Property HighestInvoiceAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Overloads, not Overrides, so this member is not virtual. Which GetRecord runs depends on
        ''' the declared type of the reference it is called through. readWrite is passed straight to
        ''' GetRecordData unchanged.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite as Boolean) As CustomerRecord
            ' This code overrides the GetRecord method in the BaseRecordControl to 
            ' call the type-safe version which gets the data into the typed.
            ' The type-safe method has a different name to allow correct overriding
            Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
            ' When no record is loaded the result is Nothing, so callers must check for it before
            ' reading any field.
            If rec Is Nothing Then 
                ' A readWrite value of True or False both reach this branch whenever GetRecordData
                ' gives Nothing, so the flag does not change what an empty load returns. Example:
                ' with no record loaded, a chained call such as a member access on
                ' GetRecord(False) throws NullReferenceException at the caller, not here.
                return Nothing
            Else
                ' If GetRecordData returns a record that is not a CustomerRecord, CType throws
                ' InvalidCastException instead of returning Nothing.
                Return CType(rec, CustomerRecord)
            End If
        End Function

        ''' <summary>
        ''' Shadows hides the base Page instead of overriding it. Code that reaches this control
        ''' through a base-class reference still gets the untyped base Page. Before the control is
        ''' added to a page, MyBase.Page is Nothing, and so is this property. A hosting page that
        ''' does not derive from BasePage makes the CType throw InvalidCastException.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Each read casts MyBase.Page again and nothing is stored. The pre-add case yields
                ' Nothing rather than an exception because CType from Nothing to a class type
                ' yields Nothing. On a page derived from BasePage, the result exposes BasePage
                ' members without a cast at the call site.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

End Namespace
