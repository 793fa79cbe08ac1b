' Gives typed, by-ID access to the controls inside one row of a customer task table and one row of
' a customer address table, plus a typed record fetch and a typed parent page for each row. Every
' helper property runs a recursive search under the row control for a fixed ID string and casts
' what it finds to the expected web control type, so nothing is cached and each read searches
' again. GetRecord asks the inherited GetRecordData for the row's record and narrows it to the
' business record type of that table. Both classes call an empty hook method from their
' constructors, and the two classes share no state with each other.
Imports BaseClasses.Data.SqlProvider
Imports GalveTor.Business
Imports BaseClasses.Utils

Namespace UI.Controls.AddCustomerPage

#Region "CustomerTaskTableControlRecordControl Class"

    ''' <summary>
    ''' The Designer attribute gives the row a read-write design surface, PersistChildren(True)
    ''' makes nested markup become child controls rather than property values, and ToolboxData is
    ''' the tag written when the control is dropped from the toolbox, with {0} replaced by the
    ''' page's tag prefix.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:CustomerTaskTableControlRecordControl runat=server></{0}:CustomerTaskTableControlRecordControl>")> _
    Public Class CustomerTaskTableControlRecordControl
        Inherits GalveTor.UI.BaseApplicationRecordControl

        ''' <summary>
        ''' A constructor runs before the control has a parent or a page, so nothing called from
        ''' here can reach Page or the row's child controls yet.
        ''' </summary>
        Public Sub New()
            ' The hook body is empty, so construction currently does no more than the base
            ' constructor does.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public and not Overridable, so the constructor always calls this exact method; a
        ''' subclass that shadows it does not change what runs during construction. Anything added
        ''' here runs once per instance, before the row joins the page.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#Region "Helper Properties"

        ''' <summary>
        ''' Radio button for choosing this row within its table. Like every property in this region,
        ''' it is resolved again on each read, so code that touches it repeatedly, for example
        ''' inside a loop, should keep the result in a local variable.
        ''' </summary>
        Public ReadOnly Property CustomerTaskRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' When the search yields Nothing, the property returns Nothing, because CType of
                ' Nothing is Nothing. When a control with this ID exists but is of another type,
                ' CType throws InvalidCastException instead.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' TaskID is a literal for display, not an input, which is why no validator lookups follow
        ''' it.
        ''' </summary>
        Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The ID string must match the control's ID exactly. Every string in this region
                ' equals its property name, so renaming a control means changing both the string
                ' and, for consistency, the property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' TaskDate is exposed as a text box like the other inputs, and its validator lookups and
        ''' the hyperlink below follow the same pattern of field name plus suffix.
        ''' </summary>
        Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each text-box field in this class has the same five validator lookups: field name plus
        ''' RequiredFieldValidator, TextBoxMaxLengthValidator, FieldValueValidator,
        ''' RecordControlCustomValidator and CustomValidator. These properties only locate the
        ''' validators and change none of their settings.
        ''' </summary>
        Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Only locates the length validator; its limit is not set anywhere in this class.
        ''' </summary>
        Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Found by ID like the others; whatever rule it applies belongs to the validator control
        ''' itself, not to this property.
        ''' </summary>
        Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecordControlCustomValidator and the plain CustomValidator below are separate controls
        ''' with separate IDs, so code that wires up one has no effect on the other.
        ''' </summary>
        Public ReadOnly Property TaskDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property TaskDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FvDsHyperLink is the only lookup in this class whose type is not qualified with
        ''' BaseClasses.Web.UI.WebControls, and TaskDate is the only field given one. The short name
        ''' resolves through the file's Imports or the enclosing namespace.
        ''' </summary>
        Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' Same cast rules as the other lookups: Nothing when no control is found,
                ' InvalidCastException when the ID belongs to a control of another type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Free-text task description, backed by the same set of five validator lookups as TaskDate
        ''' but without a hyperlink.
        ''' </summary>
        Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' A null result here means no control with this ID exists under the row, so callers that
        ''' toggle the validator should check for Nothing first.
        ''' </summary>
        Public ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Explanations1 keeps its numeric suffix in both the property and the ID string, and the
        ''' string must stay exactly that for the search to succeed.
        ''' </summary>
        Public ReadOnly Property Explanations1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same naming pattern as the other fields, so the ID is the field name
        ''' Explanations1 followed by the validator suffix.
        ''' </summary>
        Public ReadOnly Property Explanations1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Explanations1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Explanations1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Explanations1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Explanations1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Customer contact text box. Its five validator lookups below use the same suffixes as the
        ''' other task fields.
        ''' </summary>
        Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CustomerContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CustomerContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Sales representative text box, the last task field. It has the same five validator
        ''' lookups as the others.
        ''' </summary>
        Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the CustomValidator for the sales representative field; as with every lookup,
        ''' the result is not stored between reads.
        ''' </summary>
        Public ReadOnly Property SalesRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Strongly Typed GetRecord and GetRecordData methods"

        ''' <summary>
        ''' Typed wrapper over the inherited GetRecordData. readWrite is passed through unchanged,
        ''' so whatever that flag means to the base class applies here as well.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord
            ' The base method returns the general IRecord interface, and it may return no record
            ' at all, so the result is checked before the cast.
            Dim rc As BaseClasses.IRecord = Me.GetRecordData(readWrite)

            ' A missing record comes back as Nothing rather than as an error, so callers must test
            ' the result before reading any field from it.
            If rc Is Nothing Then
                Return Nothing
            End If

            ' The cast assumes the base record is a CustomerTaskRecord. A record of any other type
            ' makes CType throw InvalidCastException; it does not return Nothing.
            Return CType(rc, GalveTor.Business.CustomerTaskRecord)
        End Function

#End Region

#Region "Strongly Typed Parent Page property"
        ''' <summary>
        ''' Shadows hides the base Page by name only. Code that holds this row through a base-class
        ''' reference still gets the untyped Page, and only calls made through this class get
        ''' BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' If the hosting page does not derive from BasePage, the cast throws
                ' InvalidCastException. If the row is not yet on a page, MyBase.Page is Nothing,
                ' and so is the result.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "CustomerAddressTableControlRecordControl Class"

    ''' <summary>
    ''' Same three attributes as the task row, listed in a different order; attribute order has no
    ''' effect on their meaning.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.ToolboxData("<{0}:CustomerAddressTableControlRecordControl runat=server></{0}:CustomerAddressTableControlRecordControl>"), System.Web.UI.PersistChildren(True)> _
    Public Class CustomerAddressTableControlRecordControl
        Inherits GalveTor.UI.BaseApplicationRecordControl

        ''' <summary>
        ''' Runs before the row has a parent or page, so the hook cannot reach Page or the address
        ''' fields yet.
        ''' </summary>
        Public Sub New()
            ' Calls the empty hook below, so construction adds nothing beyond the base
            ' constructor.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Not Overridable, so the constructor always runs this body, which is currently empty.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#Region "Helper Properties"

        ''' <summary>
        ''' Selection radio button for the address row. It is resolved on every read, like all of
        ''' the lookups in this class.
        ''' </summary>
        Public ReadOnly Property CustomerAddressRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' Returns Nothing when the search yields nothing, and throws InvalidCastException
                ' when the ID names a control of another type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerAddressRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Address title text box, the first of seven text-box fields that each carry the same five
        ''' validator lookups.
        ''' </summary>
        Public ReadOnly Property AddressTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID string equals the property name, as with every lookup here, so both must
                ' change together if the control is renamed.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property AddressTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property AddressTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property AddressTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property AddressTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property AddressTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Street text box. Its validators are found by the field name plus the usual five
        ''' suffixes.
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
        ''' Street2 has its own RequiredFieldValidator lookup. Whether that validator is enabled is
        ''' not decided in this class.
        ''' </summary>
        Public ReadOnly Property Street2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Street2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Street2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Street2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Street2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Street2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Street2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Telephone1 keeps its numeric suffix in the ID string, and the string must match that
        ''' exactly.
        ''' </summary>
        Public ReadOnly Property Telephone1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Telephone1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Telephone1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Telephone1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Telephone1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Telephone1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fax1 follows the same pattern: text box plus five validator lookups, all resolved on
        ''' demand.
        ''' </summary>
        Public ReadOnly Property Fax1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property Fax1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property Fax1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property Fax1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property Fax1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property Fax1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' ZipCode is a text box, so its value is whatever text was entered; any format rule lives
        ''' in its validators, not here.
        ''' </summary>
        Public ReadOnly Property ZipCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' A control with the ID "ZipCode" that is a FieldValueTextBox is returned as is; a
                ' control with that ID of any other type makes CType throw InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ZipCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ZipCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ZipCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ZipCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ZipCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' City text box, the last text field in the address row.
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
        ''' State is the only drop-down in either class, so its lookups differ from the text fields
        ''' below it.
        ''' </summary>
        Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' State has four validator lookups, not five, because it has no TextBoxMaxLengthValidator;
        ''' the choice comes from a fixed list rather than typed text.
        ''' </summary>
        Public ReadOnly Property StateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' FieldValueValidator follows the required validator directly, since no max-length lookup
        ''' exists for this field.
        ''' </summary>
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

        ''' <summary>
        ''' Last lookup in the address row; the same cast rules apply as for every other property.
        ''' </summary>
        Public ReadOnly Property StateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Strongly Typed GetRecord and GetRecordData methods"

        ''' <summary>
        ''' Same typed wrapper as in the task row, but it narrows the record to
        ''' CustomerAddressRecord. readWrite is passed to the inherited method unchanged.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerAddressRecord
            ' The base result is an IRecord and may be Nothing, so it is checked before the cast.
            Dim rc As BaseClasses.IRecord = Me.GetRecordData(readWrite)

            ' Returning Nothing here means callers must test the result before reading any address
            ' field.
            If rc Is Nothing Then
                Return Nothing
            End If

            ' Throws InvalidCastException if the row's record is not a CustomerAddressRecord; it
            ' never silently returns a record of another type.
            Return CType(rc, GalveTor.Business.CustomerAddressRecord)
        End Function

#End Region

#Region "Strongly Typed Parent Page property"
        ''' <summary>
        ''' Shadows the base Page by name only, so callers that reach this row through a base-class
        ''' reference get the untyped Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException when the hosting page is not a BasePage, and gives
                ' Nothing when the row is not yet on any page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
