' Represents one editable contact row on the add-customer page: a row-selection radio button plus
' five text boxes (ContactName, Position, Telephone, Email and Notes), each paired with five
' validators whose IDs start with the field name. Every property searches this row's own control
' tree at call time, so lookups resolve to this row's controls rather than a sibling's. GetRecord
' converts the framework's untyped record data to CustomerContactRecord, and the shadowed Page
' property returns the hosting page as a BasePage. The class only locates controls and types data;
' it never reads field values or runs validation itself.
Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business

Namespace UI.Controls.AddCustomerPage

  ''' <summary>
  ''' The attributes supply designer and toolbox markup and keep child controls as nested markup,
  ''' which is where every ID searched below must live.
  ''' </summary>
  <System.Web.UI.PersistChildren(True)> _
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.ToolboxData("<{0}:CustomerContactTableControlRecordControl runat=server></{0}:CustomerContactTableControlRecordControl>")> _
  Public Class CustomerContactTableControlRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The constructor runs the hook once per row instance, before the row joins a page.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so rows carry no extra handlers; when called from the constructor, code
    ''' added here cannot yet reach Page or child controls.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

  #Region "Shortcut Properties"
    ''' <summary>
    ''' Because the search starts at this row, each row finds its own radio button even though every
    ''' instance looks up the same literal ID.
    ''' </summary>
    Public ReadOnly Property CustomerContactRecordRowSelection() As Global.BaseClasses.Web.UI.WebControls.TableControlRadioButton
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactRecordRowSelection")
      End Get
    End Property

    Public ReadOnly Property ContactName() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        ' The result is converted to the declared type, so a control with this ID but another type
        ' throws InvalidCastException on access, and a lookup that yields Nothing makes the
        ' property Nothing.
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactName")
      End Get
    End Property

    ''' <summary>
    ''' Each field's five validator IDs are built from the field's own ID, so renaming a text box in
    ''' markup means changing all six lookup strings together.
    ''' </summary>
    Public ReadOnly Property ContactNameRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameRequiredFieldValidator")
      End Get
    End Property

    Public ReadOnly Property ContactNameTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameTextBoxMaxLengthValidator")
      End Get
    End Property

    Public ReadOnly Property ContactNameFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameFieldValueValidator")
      End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator and CustomValidator are distinct types with distinct IDs, and
    ''' each property converts to its own type, so swapping the two IDs in markup would throw on
    ''' access.
    ''' </summary>
    Public ReadOnly Property ContactNameRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameRecordControlCustomValidator")
      End Get
    End Property

    Public ReadOnly Property ContactNameCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameCustomValidator")
      End Get
    End Property

    ''' <summary>
    ''' Position repeats the ContactName pattern: one text box and five validators, each looked up
    ''' afresh on every access with nothing cached.
    ''' </summary>
    Public ReadOnly Property Position() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Position")
      End Get
    End Property

    Public ReadOnly Property PositionRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionRequiredFieldValidator")
      End Get
    End Property

    Public ReadOnly Property PositionTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionTextBoxMaxLengthValidator")
      End Get
    End Property

    Public ReadOnly Property PositionFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionFieldValueValidator")
      End Get
    End Property

    Public ReadOnly Property PositionRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionRecordControlCustomValidator")
      End Get
    End Property

    Public ReadOnly Property PositionCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionCustomValidator")
      End Get
    End Property

    ''' <summary>
    ''' Telephone follows the same six-lookup pattern, and its validator types match ContactName's
    ''' one for one.
    ''' </summary>
    Public ReadOnly Property Telephone() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone")
      End Get
    End Property

    Public ReadOnly Property TelephoneRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneRequiredFieldValidator")
      End Get
    End Property

    Public ReadOnly Property TelephoneTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneTextBoxMaxLengthValidator")
      End Get
    End Property

    Public ReadOnly Property TelephoneFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneFieldValueValidator")
      End Get
    End Property

    Public ReadOnly Property TelephoneRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneRecordControlCustomValidator")
      End Get
    End Property

    Public ReadOnly Property TelephoneCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneCustomValidator")
      End Get
    End Property

    ''' <summary>
    ''' Email's validators are only located here; which checks run, and when, is decided outside
    ''' this class.
    ''' </summary>
    Public ReadOnly Property Email() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Email")
      End Get
    End Property

    Public ReadOnly Property EmailRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailRequiredFieldValidator")
      End Get
    End Property

    Public ReadOnly Property EmailTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailTextBoxMaxLengthValidator")
      End Get
    End Property

    Public ReadOnly Property EmailFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailFieldValueValidator")
      End Get
    End Property

    Public ReadOnly Property EmailRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailRecordControlCustomValidator")
      End Get
    End Property

    Public ReadOnly Property EmailCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailCustomValidator")
      End Get
    End Property

    ''' <summary>
    ''' Notes completes the same pattern, so adding another field means adding a text box property
    ''' and five validator properties with a matching ID prefix.
    ''' </summary>
    Public ReadOnly Property Notes() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes")
      End Get
    End Property

    Public ReadOnly Property NotesRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator")
      End Get
    End Property

    Public ReadOnly Property NotesTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator")
      End Get
    End Property

    Public ReadOnly Property NotesFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator")
      End Get
    End Property

    Public ReadOnly Property NotesRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator")
      End Get
    End Property

    Public ReadOnly Property NotesCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator")
      End Get
    End Property

  #End Region

  #Region "Helper Methods"
    ' Return the record data typed as the data row object.
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As CustomerContactRecord
      ' readWrite goes unchanged to the base GetRecordData; Shadows hides any base member of this
      ' name, so callers holding the row through a base-typed reference get the untyped version.
      Dim rc As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
      ' When there is no record data the method returns Nothing, which callers must check before
      ' reading fields.
      If rc Is Nothing Then
        Return Nothing
      End If
      ' This is a direct cast, so record data of another record type throws InvalidCastException
      ' rather than returning Nothing.
      Return CType(rc, CustomerContactRecord)
    End Function ' GetRecord

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' This shadows the base Page for this type only; the cast throws if the hosting page is
        ' not a BasePage, and it passes Nothing through while the row is not yet on a page.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
  #End Region

  End Class

End Namespace
