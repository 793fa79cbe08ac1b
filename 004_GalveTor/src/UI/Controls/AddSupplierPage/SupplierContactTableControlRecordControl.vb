Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports GalveTor.Business

Namespace UI.Controls.AddSupplierPage

    ''' <summary>
    ''' Gives one row of the supplier contact editor typed access to its child controls and to its
    ''' record. Every property is read-only and keeps nothing in a field: each call finds a child by
    ''' a literal ID, starting from this control, and casts it, so all state lives in the control
    ''' tree and the base class. The children are one row-selection radio button plus six input
    ''' fields (ContactName, Position, Telephone, Fax, Email and Notes), each paired with five
    ''' validators, which makes 37 lookup properties. GetRecord narrows the base class's record data
    ''' to a SupplierContactRecord, and Page narrows the hosting page to BasePage.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:SupplierContactTableControlRecordControl runat=server></{0}:SupplierContactTableControlRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class SupplierContactTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor calls the hook, so any handler added to AddSpecialEventHookUps is wired
        ''' before Init and before any postback event is raised.
        ''' </summary>
        Public Sub New()
            ' Visual Basic runs the base-class constructor implicitly before this line, so
            ' BaseApplicationRecordControl is already set up when the hook runs. Child controls
            ' from the markup are added only after construction, so a hook that read the lookup
            ' properties here would find none of its children.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Wires nothing at present. Every instance runs it, because the constructor always calls
        ''' it.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#Region "Control Properties."

        ''' <summary>
        ''' Each lookup in this region searches the control tree again on every access. Cache the
        ''' result in a local when one method uses it more than once. The ID string must equal the
        ''' control's ID in the markup. If a control with that ID has a different type, CType throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property SupplierContactRecordRowSelection() As TableControlRadioButton
            Get
                ' CType passes Nothing through unchanged, so a Nothing result reaches the caller
                ' as Nothing rather than raising an exception here.
                Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactRecordRowSelection"), _
                        TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' ContactName is a FieldValueTextBox guarded by the five validators that follow. Position,
        ''' Telephone, Fax, Email and Notes each repeat the same set: required, max length, field
        ''' value, record-control custom and custom.
        ''' </summary>
        Public ReadOnly Property ContactName() As FieldValueTextBox
            Get
                ' The search is given Me as its starting control, not the page. Reading this text
                ' box and then its five validators in one method costs six separate searches, one
                ' for each property access.
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactName"), _
                        FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each validator is found by its own literal ID, not one derived from the field name.
        ''' Renaming a validator in the markup means changing its string here as well.
        ''' </summary>
        Public ReadOnly Property ContactNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Both BaseClasses.Web.UI.WebControls and System.Web.UI.WebControls are imported,
                ' and the latter defines its own RequiredFieldValidator and CustomValidator. The
                ' full name is what selects the BaseClasses type here. Shortening it to the bare
                ' name would make the reference ambiguous and the file would not compile.
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactNameRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' No length limit is set in this class. The property only hands back the validator, so the
        ''' limit comes from the validator's own settings.
        ''' </summary>
        Public ReadOnly Property ContactNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactNameTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ContactNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactNameFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this type name is unqualified, so it resolves through the file's
        ''' Imports. Adding an import that also defines a RecordControlCustomValidator would make
        ''' this reference ambiguous.
        ''' </summary>
        Public ReadOnly Property ContactNameRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactNameRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-control custom validator above and this custom validator are separate
        ''' controls with distinct IDs. Code that needs to configure both must fetch each one
        ''' through its own property.
        ''' </summary>
        Public ReadOnly Property ContactNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ContactNameCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Position() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Position"), _
                        FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each field's validators are fetched independently. A method that adjusts all five
        ''' Position validators makes five searches, and doing the same across all six fields makes
        ''' thirty.
        ''' </summary>
        Public ReadOnly Property PositionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PositionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PositionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PositionRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PositionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PositionCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The value is exposed as a text box, and no parsing of digits or separators happens in
        ''' this class. A caller that needs a normalised number must convert the text itself.
        ''' </summary>
        Public ReadOnly Property Telephone() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Telephone"), _
                        FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property TelephoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property TelephoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property TelephoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property TelephoneRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property TelephoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "TelephoneCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Like every field here, Fax has a required field validator property. Whether that
        ''' validator is enabled is decided outside this class, since the property only returns the
        ''' control.
        ''' </summary>
        Public ReadOnly Property Fax() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Fax"), _
                        FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property FaxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FaxRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property FaxTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FaxTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property FaxFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FaxFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property FaxRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FaxRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property FaxCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "FaxCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This class makes no address-format check of its own. It returns the text box and its
        ''' validators exactly as found.
        ''' </summary>
        Public ReadOnly Property Email() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Email"), _
                        FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property EmailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmailRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property EmailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmailTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property EmailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmailFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property EmailRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmailRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property EmailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EmailCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Notes is the last of the six field blocks. A seventh field would need its own text box
        ''' property plus five validator properties, each with a literal ID matching the markup, in
        ''' the same form as these.
        ''' </summary>
        Public ReadOnly Property Notes() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), _
                        FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property NotesRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), _
                        RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the last lookup in the region. Because nothing is cached, the order of these
        ''' properties has no effect on behaviour.
        ''' </summary>
        Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Helper Properties."

        ''' <summary>
        ''' Narrows the untyped result of GetRecordData to SupplierContactRecord, passing readWrite
        ''' through unchanged. A record of any other type makes CType throw InvalidCastException.
        ''' Overloads keeps any base-class GetRecord signatures callable alongside this one.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierContactRecord

            ' CType passes Nothing through, so when GetRecordData returns Nothing, GetRecord
            ' returns Nothing as well, and callers must test it before reading fields. For
            ' example, GetRecord(False) yields exactly the object GetRecordData(False) returns,
            ' only viewed through the narrower type. This method makes no copy of its own.
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.SupplierContactRecord)

        End Function
        ''' <summary>
        ''' Shadows, not Overrides. Callers holding this control through a Control or base-class
        ''' reference get the untyped Page. Callers using this type get BasePage. CType throws if
        ''' the hosting page does not derive from BasePage.
        ''' </summary>
        Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Before this control is placed in a page's tree, MyBase.Page is Nothing, and
                ' CType returns Nothing rather than throwing. A BasePage is therefore available
                ' here only once the control has been added to a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class
End Namespace
