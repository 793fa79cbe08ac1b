' Provides a customer data-entry record control whose labels, inputs and validators are declared
' in markup and found by ID at run time. Each property walks the control tree from this instance
' through BaseClasses.Utils.MiscUtils.FindControlRecursively with a fixed ID string, then casts
' the match to the expected web control type. The markup IDs and control types must therefore stay
' in step with the strings and casts here. GetRecord turns the base class's GetRecordData result
' into a GalveTor.Business.CustomerRecord. The shadowed Page property gives typed access to the
' hosting BasePage. The constructor runs AddSpecialEventHookUps once for each new instance.
#Region "Imports statements"

Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.AddCustomerPage

    ''' <summary>
    ''' ToolboxData sets the markup a designer inserts, with {0} replaced by the registered tag
    ''' prefix. The Designer attribute names the standard read-write control designer from
    ''' System.Design. PersistChildren(True) makes nested markup content persist as child controls
    ''' rather than as properties. That nesting is where the named children looked up below come
    ''' from.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:CustomerRecordControl runat=server></{0}:CustomerRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class CustomerRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' The constructor only forwards to AddSpecialEventHookUps. Any state that a hookup needs
        ''' must therefore exist before the body of that method runs, which means field initializers
        ''' or base-class construction.
        ''' </summary>
        Public Sub New()
            ' This runs while the object is still being constructed. No parent or page can hold it
            ' yet and nothing can have been added under it, so hookups placed here cannot rely on
            ' any of the child-control properties returning a control.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction adds no handlers. The method is Public and not
        ''' guarded, so calling it again from elsewhere would repeat any hookups later placed in it,
        ''' for example attaching the same handler twice.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 3: You may modify the contents of this section, but not its signature."

        ''' <summary>
        ''' Returns the dialog image by looking up the child with ID "CustomerDialogIcon". The
        ''' lookup runs again on every access because nothing is cached. Code that touches this
        ''' property often, for example in a loop, can keep the result in a local variable.
        ''' </summary>
        Public ReadOnly Property CustomerDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' CType on a reference type returns Nothing when the lookup yields Nothing, so
                ' callers must test for Nothing before use. If a control with this ID exists but
                ' is not a BaseClasses Image, the cast throws InvalidCastException instead.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' The dialog heading is typed as a BaseClasses Literal. Setting its text changes only what
        ''' this control renders; no record field is bound to it.
        ''' </summary>
        Public ReadOnly Property CustomerDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each input field in this control follows the same pattern: a Literal caption named with
        ''' a "Label" suffix, the input itself, and then its validators. The shared ID prefix is the
        ''' only link between them, because each is found separately by its own string.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The ID string is written out separately from the property name. Renaming the
                ' property leaves the lookup unchanged, and renaming the markup ID without editing
                ' this string makes the property return Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The customer code entry box is typed as FieldValueTextBox. A markup control with this ID
        ''' of any other type, such as a drop-down, makes this getter throw when it is cast.
        ''' </summary>
        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Returns Nothing, not an exception, when no descendant carries the ID
                ' "CustomerCode". Code that reads .Text straight from the property then fails with
                ' a NullReferenceException at the caller instead.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required-field validator is found by a name built from the field name plus the
        ''' "RequiredFieldValidator" suffix. Several other fields here repeat this suffix pattern,
        ''' so a field renamed in markup needs each of its validator strings renamed as well.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The cast targets the BaseClasses RequiredFieldValidator type, not the System.Web
                ' one. Markup that declares the framework validator under this ID fails the cast
                ' unless that type derives from this one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the customer code is exposed so that page code can read or
        ''' change its settings at run time. Its limit is configured in markup or elsewhere and is
        ''' not visible in this class.
        ''' </summary>
        Public ReadOnly Property CustomerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Like the other validator getters, this one searches again on every call, so two
                ' reads can return different instances if the child controls are rebuilt between
                ' them.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' FieldValueValidator instances are present for every field in this control, including the
        ''' check box and the drop-down. They are the one validator kind that every input here has
        ''' in common.
        ''' </summary>
        Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Nothing in this class calls Validate or reads IsValid on this validator; the
                ' property only hands the control to callers.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' A RecordControlCustomValidator and a plain CustomValidator are both exposed for the
        ''' customer code. Any handlers they use are not wired up in this class, because
        ''' AddSpecialEventHookUps is empty.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' The cast uses the BaseClasses RecordControlCustomValidator type, so this ID must
                ' belong to that control type in markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain CustomValidator sits alongside the record-level one. Code that adds
        ''' server-side checks for the customer code would find the validator through this property.
        ''' </summary>
        Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Returns Nothing when the markup has no "CustomerCodeCustomValidator", so a
                ' caller that attaches a handler must guard against Nothing first.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption for the title field follows the same Label-suffix naming as the other
        ''' captions, and only this ID string ties it to the input.
        ''' </summary>
        Public ReadOnly Property CustomerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The customer title input is a free-text FieldValueTextBox, backed by the same set of
        ''' validators as the customer code.
        ''' </summary>
        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The search starts from this control (Me), not from the page. A control with the
                ' same ID elsewhere on the page, outside this record control, is therefore not the
                ' starting point of the lookup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required-field validator for the title is looked up by its own full ID, so it is not
        ''' found through the input control.
        ''' </summary>
        Public ReadOnly Property CustomerTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The title's maximum-length validator is exposed separately from the text box. Changing a
        ''' limit through the text box alone would not change this validator's settings.
        ''' </summary>
        Public ReadOnly Property CustomerTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the title is reached through the same cast-and-lookup
        ''' pattern. A null result is passed through unchanged.
        ''' </summary>
        Public ReadOnly Property CustomerTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the title is typed RecordControlCustomValidator,
        ''' as it is for each text field in this control.
        ''' </summary>
        Public ReadOnly Property CustomerTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator for the title is the last of the title's validators; the next
        ''' group begins with the category caption.
        ''' </summary>
        Public ReadOnly Property CustomerTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The category caption Literal starts a group that differs from the text fields: its input
        ''' is a drop-down and it has its own link control.
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CategoryID is typed FieldValueDropDown, not FieldValueTextBox. It is the only input in
        ''' this class cast to that type, so replacing it in markup with a text box breaks this
        ''' getter.
        ''' </summary>
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' With a drop-down, the selected item holds the value. Code that moves from
                ' text-box handling to this field needs the drop-down's selection members rather
                ' than Text.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Category keeps a required-field validator even though it is a drop-down, so the markup
        ''' must contain one with this exact ID or the property returns Nothing.
        ''' </summary>
        Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Category has no TextBoxMaxLengthValidator property; its validators go straight from
        ''' required to field-value. A max-length lookup added for it must have a matching control
        ''' in markup.
        ''' </summary>
        Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for category follows the same pattern as the text
        ''' fields.
        ''' </summary>
        Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator for category ends its validator set before the link control.
        ''' </summary>
        Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FvLlsHyperLink is written without a namespace, unlike the BaseClasses types around it.
        ''' It is the only property of this type in the class, and it is attached to the category
        ''' drop-down.
        ''' </summary>
        Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' The cast is to FvLlsHyperLink. A markup control with this ID of a different type
                ' makes this getter throw, and a missing one yields Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The "SalesRepresantative" spelling is used consistently in the property names and the ID
        ''' strings. Correcting the spelling in one place only, markup or code, breaks the lookup.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The sales representative input is a FieldValueTextBox found by the ID
        ''' "SalesRepresantative", spelled exactly as the markup must spell it.
        ''' </summary>
        Public ReadOnly Property SalesRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Every getter in this group depends on the same spelling. A markup rename needs
                ' matching edits to all seven strings in this group, the caption included.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the sales representative uses the same misspelt prefix
        ''' followed by "RequiredFieldValidator".
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the sales representative is found by the same misspelt
        ''' prefix followed by "TextBoxMaxLengthValidator".
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the sales representative is returned uncached, so each
        ''' call searches again.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the sales representative uses the same naming as
        ''' the others.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the sales representative group.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The support representative group mirrors the sales representative group and keeps the
        ''' same "Represantative" spelling in every ID.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The support representative entry is a FieldValueTextBox, and the lookup string must
        ''' match the markup spelling exactly.
        ''' </summary>
        Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the support representative is found by its own full ID rather
        ''' than through the input.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the support representative is exposed for run-time access
        ''' to its settings.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the support representative uses the standard
        ''' lookup-and-cast.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the support representative follows the same
        ''' pattern as the other fields.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the support representative group.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The customer type caption starts another full text-field group with all five validators.
        ''' </summary>
        Public ReadOnly Property CustomerTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Customer type is entered as free text in a FieldValueTextBox rather than chosen from a
        ''' drop-down like category. Only the validators constrain what can be typed.
        ''' </summary>
        Public ReadOnly Property CustomerType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for customer type is returned as found, or as Nothing when it is
        ''' absent.
        ''' </summary>
        Public ReadOnly Property CustomerTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for customer type is typed TextBoxMaxLengthValidator.
        ''' </summary>
        Public ReadOnly Property CustomerTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for customer type is found by the usual suffix.
        ''' </summary>
        Public ReadOnly Property CustomerTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for customer type is found by the usual suffix.
        ''' </summary>
        Public ReadOnly Property CustomerTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the customer type group.
        ''' </summary>
        Public ReadOnly Property CustomerTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The web password caption starts a group built the same way as the other text fields.
        ''' </summary>
        Public ReadOnly Property WebPasswordLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The web password input is typed as an ordinary FieldValueTextBox, like the other
        ''' free-text fields. Any masking of what is typed would come from the markup settings, not
        ''' from this class.
        ''' </summary>
        Public ReadOnly Property WebPassword() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' This getter returns the control itself. Its Text value is read from or written
                ' to the control by callers, not by this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPassword"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the web password means the field is checked for presence
        ''' wherever that validator is enabled.
        ''' </summary>
        Public ReadOnly Property WebPasswordRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the web password is exposed for run-time configuration.
        ''' </summary>
        Public ReadOnly Property WebPasswordTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the web password uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property WebPasswordFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the web password uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property WebPasswordRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the web password group.
        ''' </summary>
        Public ReadOnly Property WebPasswordCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WebPasswordCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption for the explanations field follows the standard Label-suffix naming.
        ''' </summary>
        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Explanations uses the same FieldValueTextBox type as the short fields. Whether it
        ''' renders as one line or several depends on markup, not on this cast.
        ''' </summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for explanations is present even though the field reads like free
        ''' notes. Whether it is enabled is set outside this class.
        ''' </summary>
        Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for explanations limits the text length where it is enabled.
        ''' </summary>
        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for explanations uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for explanations uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the explanations group.
        ''' </summary>
        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The customer-since caption starts the first date-style group, which adds an
        ''' FvDsHyperLink after the validators.
        ''' </summary>
        Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The customer-since value is held in a FieldValueTextBox, so it arrives as text. Any date
        ''' handling happens in the validators or the record layer, not in this getter.
        ''' </summary>
        Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for customer since is found by its full ID.
        ''' </summary>
        Public ReadOnly Property CustomerSinceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for customer since also applies to this text-entered value.
        ''' </summary>
        Public ReadOnly Property CustomerSinceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for customer since is the natural place for format checks,
        ''' though its settings are not visible in this class.
        ''' </summary>
        Public ReadOnly Property CustomerSinceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for customer since uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CustomerSinceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator for customer since comes before its link control.
        ''' </summary>
        Public ReadOnly Property CustomerSinceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FvDsHyperLink is paired with customer since here and later with the last sale and last
        ''' payment dates. Those three are the only fields in this class that have a control of this
        ''' type.
        ''' </summary>
        Public ReadOnly Property CustomerSinceFvDsHyperLink() As FvDsHyperLink
            Get
                ' The cast is to FvDsHyperLink and the ID is the field name plus "FvDsHyperLink".
                ' The same pattern repeats for the other two date fields.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The currency caption starts a standard text-field group.
        ''' </summary>
        Public ReadOnly Property CurrencyLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Currency is free text in a FieldValueTextBox rather than a list choice.
        ''' </summary>
        Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for currency uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrencyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for currency bounds the length of the typed value.
        ''' </summary>
        Public ReadOnly Property CurrencyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for currency uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrencyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for currency uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrencyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the currency group.
        ''' </summary>
        Public ReadOnly Property CurrencyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The ABN caption starts a group that is followed by a separate ABNBranch group, so the
        ''' two prefixes overlap.
        ''' </summary>
        Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string "ABN" is also the start of every ABNBranch ID. Lookup is by whole ID,
        ''' so "ABN" does not match "ABNBranch", but a search-and-replace on the prefix would change
        ''' both groups.
        ''' </summary>
        Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for ABN uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for ABN bounds the entered text.
        ''' </summary>
        Public ReadOnly Property ABNTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for ABN uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for ABN uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the ABN group.
        ''' </summary>
        Public ReadOnly Property ABNCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The ABN branch caption keeps its own ID, separate from the ABN caption.
        ''' </summary>
        Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' ABN branch is a separate FieldValueTextBox with its own full validator set.
        ''' </summary>
        Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for ABN branch uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNBranchRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for ABN branch uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNBranchTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for ABN branch uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNBranchFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for ABN branch uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property ABNBranchRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the ABN branch group.
        ''' </summary>
        Public ReadOnly Property ABNBranchCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The GL income account caption begins a run of ID-named fields that are all entered as
        ''' text.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' GLIncomeAccountID is a text box rather than a drop-down like CategoryID. Whatever the
        ''' user types is what the validators see.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the GL income account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the GL income account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the GL income account is where the typed ID would be
        ''' checked, if its configuration does so.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the GL income account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the GL income account group.
        ''' </summary>
        Public ReadOnly Property GLIncomeAccountIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GLIncomeAccountIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The terms caption follows the same naming as the other ID-named fields.
        ''' </summary>
        Public ReadOnly Property TermsIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TermsID is also entered as text through a FieldValueTextBox.
        ''' </summary>
        Public ReadOnly Property TermsID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for terms uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TermsIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for terms uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TermsIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for terms uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TermsIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for terms uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TermsIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the terms group.
        ''' </summary>
        Public ReadOnly Property TermsIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The bank account caption starts another text-entered ID group.
        ''' </summary>
        Public ReadOnly Property BankAccountIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' BankAccountID is a FieldValueTextBox, so it follows the text-box access pattern.
        ''' </summary>
        Public ReadOnly Property BankAccountID() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountID"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the bank account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property BankAccountIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the bank account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property BankAccountIDTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the bank account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property BankAccountIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the bank account uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property BankAccountIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the bank account group.
        ''' </summary>
        Public ReadOnly Property BankAccountIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BankAccountIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The tax code caption is followed by the tax code text field, and then by the separate
        ''' use-customer-tax-code check box.
        ''' </summary>
        Public ReadOnly Property TaxCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TaxCode is a FieldValueTextBox. The related flag below is a distinct control with its
        ''' own lookup.
        ''' </summary>
        Public ReadOnly Property TaxCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the tax code uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TaxCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the tax code uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TaxCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the tax code uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TaxCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the tax code uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TaxCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the tax code group.
        ''' </summary>
        Public ReadOnly Property TaxCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption for the check box follows the same Label-suffix naming as the other
        ''' captions.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' UseCustomerTaxCode is typed FieldValueCheckBox. It is the only check box in this
        ''' control, so its state is read through check-box members rather than Text.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCode() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                ' A markup control with this ID that is not a FieldValueCheckBox makes this getter
                ' throw InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCode"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        ''' <summary>
        ''' The check box has no RequiredFieldValidator or TextBoxMaxLengthValidator properties. Its
        ''' validator set starts directly with the field-value validator.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the check box uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the check box group.
        ''' </summary>
        Public ReadOnly Property UseCustomerTaxCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UseCustomerTaxCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The credit limit caption starts a run of amount-style fields that are all entered as
        ''' text.
        ''' </summary>
        Public ReadOnly Property CreditLimitLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CreditLimit is a FieldValueTextBox, so the amount reaches the code as a string. Any
        ''' numeric parsing is done elsewhere, not here.
        ''' </summary>
        Public ReadOnly Property CreditLimit() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimit"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the credit limit uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CreditLimitRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the credit limit limits the number of characters typed, not
        ''' the size of the amount.
        ''' </summary>
        Public ReadOnly Property CreditLimitTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the credit limit is where value checks would apply,
        ''' depending on its configuration.
        ''' </summary>
        Public ReadOnly Property CreditLimitFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the credit limit uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CreditLimitRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the credit limit group.
        ''' </summary>
        Public ReadOnly Property CreditLimitCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CreditLimitCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The current balance caption starts the next amount group.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The current balance is exposed as an editable FieldValueTextBox like the other fields.
        ''' Any read-only display would come from markup settings, not from this class.
        ''' </summary>
        Public ReadOnly Property CurrentBalance() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalance"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the current balance uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the current balance counts characters of the typed text.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the current balance uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the current balance uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the current balance group.
        ''' </summary>
        Public ReadOnly Property CurrentBalanceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentBalanceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The total deposits caption starts another amount group.
        ''' </summary>
        Public ReadOnly Property TotalDepositsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Total deposits is a FieldValueTextBox, so its value reaches the code as text.
        ''' </summary>
        Public ReadOnly Property TotalDeposits() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDeposits"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for total deposits uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TotalDepositsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for total deposits uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TotalDepositsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for total deposits uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TotalDepositsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for total deposits uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property TotalDepositsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator ends the total deposits group.
        ''' </summary>
        Public ReadOnly Property TotalDepositsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalDepositsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The last sale date caption starts the second group that has an FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property LastSaleDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The last sale date is entered as text in a FieldValueTextBox, like customer since.
        ''' </summary>
        Public ReadOnly Property LastSaleDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the last sale date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastSaleDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the last sale date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastSaleDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the last sale date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastSaleDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the last sale date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastSaleDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator for the last sale date comes before its link control.
        ''' </summary>
        Public ReadOnly Property LastSaleDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This FvDsHyperLink belongs to the last sale date and is found by that field's prefix, so
        ''' it is kept separate from the customer-since link.
        ''' </summary>
        Public ReadOnly Property LastSaleDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastSaleDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The last payment date caption starts the third and final group that has an
        ''' FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The last payment date is a FieldValueTextBox holding the date as text.
        ''' </summary>
        Public ReadOnly Property LastPaymentDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the last payment date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the last payment date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the last payment date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the last payment date uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator for the last payment date comes before its link control.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The last payment date's FvDsHyperLink follows the same ID pattern as the other two date
        ''' links.
        ''' </summary>
        Public ReadOnly Property LastPaymentDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPaymentDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The highest invoice amount caption starts the last field group in this control.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The highest invoice amount is a FieldValueTextBox, so it is read as text like the other
        ''' amounts.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmount"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required validator for the highest invoice amount uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The max-length validator for the highest invoice amount uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The field-value validator for the highest invoice amount uses the standard lookup.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator for the highest invoice amount uses the standard
        ''' lookup.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The plain custom validator is the last validator property; GetRecord follows.
        ''' </summary>
        Public ReadOnly Property HighestInvoiceAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HighestInvoiceAmountCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the record behind this control as a GalveTor.Business.CustomerRecord, or Nothing
        ''' when the base class supplies none. readWrite is passed to GetRecordData unchanged; this
        ''' method neither reads nor changes it.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
            ' The base class's GetRecordData produces the untyped IRecord. This method only
            ' narrows its type and adds no loading or caching of its own.
            Dim c As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' The explicit Nothing test makes the empty case clear to callers, although CType of
            ' Nothing would also give Nothing.
            If c Is Nothing Then
                Return Nothing
            End If
            ' If GetRecordData returns an IRecord that is not a CustomerRecord, this cast throws
            ' InvalidCastException rather than returning Nothing. Callers therefore see Nothing
            ' only when there is no record at all.
            Return CType(c, GalveTor.Business.CustomerRecord)
        End Function

        '''<summary>
        '''Gets the page that holds this control, cast to BasePage.
        '''</summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows hides the inherited Page only when the call is made through a reference
                ' typed as this class; through a base-class reference, the original untyped Page
                ' is used. The cast throws if the hosting page is not a BasePage, and gives
                ' Nothing while MyBase.Page is still Nothing, for example during construction.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Section 4: You may enter your own methods in this section."
#End Region

    End Class

End Namespace
