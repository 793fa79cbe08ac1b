' Gives typed, read-only access to the child controls of a customer record form, and turns the
' record held by the base class into a GalveTor.Business.CustomerRecord. Each accessor finds its
' control by a fixed ID string through MiscUtils.FindControlRecursively and casts the result. No
' fields are kept, so every read repeats the search. Controls come in per-field groups: a label
' Literal, an input control and a set of validators, with one extra hyperlink accessor on the
' category field and one on the customer-since field. GetRecord and the shadowed Page property
' narrow loosely typed inherited members to the types this application uses.
Namespace UI.Controls.AddCustomerPage

#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' These attributes serve design-time tools. The Designer attribute names the designer class by
    ''' its assembly-qualified string. ToolboxData gives the markup inserted when the control is
    ''' dropped from the toolbox, with {0} replaced by the page's tag prefix. PersistChildren(True)
    ''' keeps nested markup as child controls, which is where the accessors below find their
    ''' targets.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.ToolboxData("<{0}:CustomerRecordControl runat=server></{0}:CustomerRecordControl>")> _
    <System.Web.UI.PersistChildren(True)> _
    Public Class CustomerRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The hook runs inside the constructor, so any handler wired there is attached once per
        ''' instance. At that point the control has no parent yet, so code added to the hook cannot
        ''' rely on Page, which is still Nothing then.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook called from the constructor. It is Public, so other code can call it again,
        ''' and each extra call would wire any handlers added here a second time.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub


        ''' <summary>
        ''' Icon shown beside the dialog title. Like every accessor in this class it is looked up
        ''' again on each read, so code that uses it many times in one request can hold it in a
        ''' local.
        ''' </summary>
        Public ReadOnly Property CustomerDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The ID string, not the property name, is what must match the control's ID in
                ' markup. CType passes Nothing through for reference types, so a lookup that finds
                ' nothing yields Nothing here. A control of another type raises
                ' InvalidCastException at the moment of access.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        
        ''' <summary>
        ''' Title Literal paired with CustomerDialogIcon; this class reads and sets neither of them
        ''' itself.
        ''' </summary>
        Public ReadOnly Property CustomerDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' Start of the CustomerCode group: a label, a FieldValueTextBox and five validators,
        ''' looked up by IDs that all share the CustomerCode prefix. Renaming the field in markup
        ''' means changing all seven ID strings of the group together, or the stale ones stop
        ''' resolving.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' Input box for the code value. Its declared type is FieldValueTextBox, so markup that
        ''' turns it into a plain TextBox or a drop-down makes every read of this property throw.
        ''' </summary>
        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' Five validator accessors follow for this field. This class never reads or configures
        ''' them, so their settings live in the markup or in base-class code.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Each field has two custom-validator accessors, this RecordControlCustomValidator and the
        ''' plain CustomValidator below, as separate controls with separate IDs.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' CustomerTitle repeats the CustomerCode layout exactly: label, FieldValueTextBox, then
        ''' the required, max-length, field-value, record-level custom and plain custom validators,
        ''' in that order.
        ''' </summary>
        Public ReadOnly Property CustomerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' CategoryID breaks the pattern. Its value control is a FieldValueDropDown, it has no
        ''' TextBoxMaxLengthValidator accessor, and an extra FvLlsHyperLink accessor sits in the
        ''' group.
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' The category value comes from this drop-down rather than a text box, so code copied from
        ''' the text fields' accessors must keep this type.
        ''' </summary>
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property
        
        Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the other accessors, this type is written without a namespace, so it is resolved
        ''' through the project's imports. Its ID string and the markup ID must change together.
        ''' </summary>
        Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' The SalesRepresantative group has the same text-box shape as CustomerCode. ID strings
        ''' are matched exactly, so any change of spelling must be made in the markup and here at
        ''' the same time.
        ''' </summary>
        Public ReadOnly Property SalesRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The SupportRepresantative group is built like the SalesRepresantative group, with its
        ''' own five validators under their own IDs.
        ''' </summary>
        Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property SupportRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' CustomerType is a FieldValueTextBox with a max-length validator, unlike CategoryID,
        ''' which uses a drop-down.
        ''' </summary>
        Public ReadOnly Property CustomerTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomerType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The Explanations group follows the same seven-accessor text-box pattern.
        ''' </summary>
        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' The CustomerSince group has a text box and the usual five validators, followed by a
        ''' FvDsHyperLink accessor that no other group has.
        ''' </summary>
        Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSince"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSinceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSinceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSinceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSinceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CustomerSinceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Second extra hyperlink type in the class, also written without a namespace. Only this
        ''' group and CategoryID carry an extra link accessor.
        ''' </summary>
        Public ReadOnly Property CustomerSinceFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' ABN and ABNBranch close the form with two text-box groups. Every ABNBranch ID also
        ''' begins with ABN, so a text search for the ABN prefix matches the controls of both
        ''' groups.
        ''' </summary>
        Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABN"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property ABNRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranch"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property ABNBranchCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        

        ''' <summary>
        ''' Returns the record this control holds as a CustomerRecord, or Nothing when the base
        ''' class has none. The readWrite flag is passed to GetRecordData unchanged, and its meaning
        ''' is decided there.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
            ' GetRecordData is inherited and typed as IRecord, so the narrowing to CustomerRecord
            ' happens only in this method.
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' An empty result is returned as Nothing directly, so callers must check for it before
            ' using the record.
            If record Is Nothing Then
                Return Nothing
            Else
                ' If the base class returns an IRecord of another class, this cast throws
                ' InvalidCastException instead of returning Nothing.
                Return CType(record, GalveTor.Business.CustomerRecord)
            End If
        End Function

        ''' <summary>
        ''' Shadows, not Overrides: code holding this object through a base-class reference still
        ''' gets the base Page. Only references typed as CustomerRecordControl see this
        ''' BasePage-typed version.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Before the control is added to a page, MyBase.Page is Nothing, and so is this
                ' result. A hosting page that is not a BasePage makes this cast throw.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class
#End Region

End Namespace
