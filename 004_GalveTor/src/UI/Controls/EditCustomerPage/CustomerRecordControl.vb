' Gives typed access to the controls of a single customer edit form and to the customer record
' behind it. Each control property searches the tree below this control with
' FindControlRecursively on every read, matching a fixed ID string, and casts the match to its
' declared type, so a renamed control in markup only shows up at runtime. For each of the ten
' fields, the class exposes a label, the input and a set of validators; the category uses a
' drop-down and has no max-length validator. GetRecord narrows the base class's record data to
' CustomerRecord, and Page narrows the host page to BasePage.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data


Namespace UI.Controls.EditCustomerPage

'Generated Code
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CustomerRecordControl runat=server></{0}:CustomerRecordControl>")> _
Public Class CustomerRecordControl
    Inherits BaseApplicationRecordControl


    ''' <summary>
    ''' Construction calls AddSpecialEventHookUps once for each instance, so any handler wiring
    ''' placed there is ready before the page adds this control to its tree.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Code added here runs inside the constructor, before the page parser has added any child
    ''' controls, so it should not depend on the lookup properties below.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ' Place any Field and event handler declarations here.

    Public ReadOnly Property CustomerDialogIcon() As BaseClasses.Web.UI.WebControls.Image 
        Get
            ' Each lookup property in this class follows this pattern: a fresh recursive search
            ' from this control for a fixed ID, then CType to the declared type. Since nothing is
            ' cached, code that reads the same property many times in one request repeats the
            ' walk; keep the result in a local where that matters.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property CustomerDialogTitle() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            ' The ID string must match the markup ID exactly. A mismatch is not caught at compile
            ' time and only appears when the property is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            ' If the search gives Nothing, CType passes Nothing through to the caller. If a
            ' control with this ID exists but is not a Literal, CType raises InvalidCastException
            ' instead.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' The customer code input is a FieldValueTextBox. The five validator properties after
            ' it share its name as a prefix, and that naming is the only link between an input and
            ' its validators in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
        Get
            ' Each text field is followed by its validator lookups in a fixed order: required, max
            ' length, field value, record-control custom and plain custom. Keeping that order
            ' makes a missing accessor easy to spot.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
        Get
            ' The max-length validator is looked up apart from its text box. This accessor only
            ' exposes the control; the limit itself is not set here.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
        Get
            ' RecordControlCustomValidator and CustomValidator are distinct types, so swapping
            ' their IDs in markup would make both casts fail at runtime.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property CustomerTitleLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            ' The title group repeats the customer code layout. Renaming a field means renaming
            ' its label, input and every validator ID together, both here and in markup.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' A FieldValueTextBox, like the customer code input, so code that fills or reads the
            ' two fields can treat them the same way.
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

    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown 
        Get
            ' CategoryID is the only input here typed as FieldValueDropDown. Reading it as a
            ' FieldValueTextBox elsewhere would fail the cast.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
        Get
            ' The category group has required, field value and both custom validators, but no
            ' TextBoxMaxLengthValidator, since its input is not a text box.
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

    Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' The link beside the category drop-down is cast to FvLlsHyperLink, not to a
            ' BaseClasses.Web.UI.WebControls type. A control of any other class under this ID
            ' raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property SalesRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            ' The spelling Represantative appears in both the property names and the ID strings.
            ' The strings must stay identical to the markup IDs, so changing the spelling in one
            ' place alone makes these lookups miss.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SalesRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' The sales input is a FieldValueTextBox with the full five-validator set, unlike the
            ' category drop-down above it.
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

    Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' The support group mirrors the sales group property for property. A change to one is
            ' usually needed in the other to keep the form consistent.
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

    Public ReadOnly Property CustomerTypeLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' CustomerType is a free-text FieldValueTextBox with max-length validation, not a
            ' drop-down like CategoryID, so its allowed values are not limited by a list here.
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

    Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' Explanations uses the same FieldValueTextBox type and validator set as the shorter
            ' fields. Any difference in size or line count comes from markup, not from this
            ' accessor.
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

    Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' CustomerSince is held in a FieldValueTextBox, so the value arrives as typed text.
            ' Its validators are the only checks this class exposes before the value reaches the
            ' record.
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

    Public ReadOnly Property CustomerSinceFvDsHyperLink() As FvDsHyperLink
        Get
            ' Besides CategoryID, CustomerSince is the only field with a companion link, and that
            ' link is cast to FvDsHyperLink; putting a control of another class under this ID
            ' breaks the getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
        Get
            ' The ABN input and its validators follow the same five-validator text layout as the
            ' other text fields.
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
            ' ABNBranch is the last of the ten fields. Adding a new field means adding a matching
            ' label, input and validator set in this same pattern, with IDs that agree with
            ' markup.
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

    Public Function GetRecord(ByVal readWrite As Boolean) As CustomerRecord
        ' The readWrite flag is passed unchanged to the base class's GetRecordData, so whether the
        ' returned record can be edited is decided there, not in this method.
        Dim rec As IRecord = Me.GetRecordData(readWrite)

        If rec Is Nothing _
                Then
            ' When the base class yields no record data, the caller gets Nothing and must check
            ' for it before reading fields.
            Return Nothing
        End If

        ' Record data of any IRecord type other than CustomerRecord raises InvalidCastException
        ' here, rather than returning Nothing.
        Return CType(rec, CustomerRecord)
    End Function

#Region " Page "

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows hides Control.Page only for references typed as CustomerRecordControl;
            ' through a base-type reference the inherited Page is returned. A host page that does
            ' not derive from BasePage makes this getter throw InvalidCastException.
            Return CType( _
                    MyBase.Page, _
                    BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region
End Class
' End of Generated Code

End Namespace
