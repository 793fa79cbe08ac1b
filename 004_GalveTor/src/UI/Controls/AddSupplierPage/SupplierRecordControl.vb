' Gives a supplier record-editing control typed access to the controls inside it, to its data
' record and to its hosting page. Each property looks up a child control with
' FindControlRecursively, using an ID string equal to the property's own name, then casts the
' result to the expected web control type. Nothing is cached, so every read repeats the search.
' Controls come in per-field groups of a caption, an input and validators, plus a dialog icon and
' title. Option Strict Off allows implicit narrowing conversions and late binding anywhere in this
' file.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Web.UI.WebControls
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business
Imports GalveTor.Data

Namespace UI.Controls.AddSupplierPage

''' <summary>
''' PersistChildren(True) tells the designer to persist nested content as child controls. The
''' Designer attribute gives the control a read-write design surface. ToolboxData supplies the tag
''' written when the control is dropped from a toolbox, with {0} replaced by the registered tag
''' prefix.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:SupplierRecordControl runat=server></{0}:SupplierRecordControl>")> _
Public Class SupplierRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' Visual Basic runs the base class constructor before this body. So the hook-ups below run once
  ''' per instance, right after BaseApplicationRecordControl has set itself up.
  ''' </summary>
  Public Sub New()
    ' This is the only call made at construction. Whatever AddSpecialEventHookUps does therefore
    ' happens before any caller can read the lookup properties below.
    Me.AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' The body holds no statements, so construction attaches nothing. Because the method is Public
  ''' it can also be called after construction, and then its body runs again for that instance.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub ' AddSpecialEventHookUps

#Region "Helper Properties"

  ''' <summary>
  ''' Unlike the field groups below, the dialog icon and title have no validators.
  ''' </summary>
  Public ReadOnly Property SupplierDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' If FindControlRecursively yields Nothing, CType passes Nothing through to the caller. If
      ' it yields a control of some other type, CType throws InvalidCastException. The same two
      ' outcomes apply to every lookup property in this region.
      Return CType(Me.FindControlRecursively("SupplierDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

  ''' <summary>
  ''' This uses the same lookup pattern as the icon. Callers that set the dialog title should allow
  ''' for Nothing if the markup might not contain a control with this ID.
  ''' </summary>
  Public ReadOnly Property SupplierDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("SupplierDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The SupplierCode group has a caption literal, the input text box and five validators, each
  ''' found by its own search. Code that reads one of these properties several times in a row can
  ''' keep the result in a local to avoid repeating the recursive search.
  ''' </summary>
  Public ReadOnly Property SupplierCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The ID string matches the property name exactly. Renaming the control in the markup without
  ''' changing this string makes the lookup miss.
  ''' </summary>
  Public ReadOnly Property SupplierCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("SupplierCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  ''' <summary>
  ''' This validator is fetched by its own ID and is not reached through the text box above. The two
  ''' are tied together only by the shared SupplierCode prefix in their IDs.
  ''' </summary>
  Public ReadOnly Property SupplierCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' This is the max-length validator for a text box input. The CategoryID group, whose input is a
  ''' drop-down, has no property of this kind.
  ''' </summary>
  Public ReadOnly Property SupplierCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  ''' <summary>
  ''' The field-value validator comes third in every group's property order. That order mirrors the
  ''' layout repeated for all ten fields.
  ''' </summary>
  Public ReadOnly Property SupplierCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  ''' <summary>
  ''' The record-control custom validator and the plain custom validator below have distinct IDs and
  ''' different types. Casting either one to the other's type throws InvalidCastException.
  ''' </summary>
  Public ReadOnly Property SupplierCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' This is the last of the five validators in the SupplierCode group. Every text-box group below
  ''' ends the same way.
  ''' </summary>
  Public ReadOnly Property SupplierCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The SupplierTitle group repeats the SupplierCode layout under its own prefix: caption, text
  ''' box, then required, max-length, field-value, record-control custom and custom validators.
  ''' </summary>
  Public ReadOnly Property SupplierTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The input is cast to FieldValueTextBox, as are eight of the other nine field inputs. Only
  ''' CategoryID differs.
  ''' </summary>
  Public ReadOnly Property SupplierTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("SupplierTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property SupplierTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The CategoryID group differs from the others in three ways. Its input is a FieldValueDropDown,
  ''' it has no TextBoxMaxLengthValidator, and it adds an FvLlsHyperLink, for six controls in all.
  ''' </summary>
  Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The cast target is FieldValueDropDown, not FieldValueTextBox. Code that handles all field
  ''' inputs alike must treat this one separately, or its CType will throw.
  ''' </summary>
  Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Get
      Return CType(Me.FindControlRecursively("CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
  End Property

  Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property CategoryIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("CategoryIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property CategoryIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' FvLlsHyperLink is written without a namespace qualifier, so it resolves through the Imports
  ''' above or the enclosing namespace. The CategoryID prefix on its ID is the only thing that ties
  ''' it to this group.
  ''' </summary>
  Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
    Get
      Return CType(Me.FindControlRecursively("CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
    End Get
  End Property


  ''' <summary>
  ''' The ID strings here use the spelling Represantative, the same as the property names. The
  ''' markup IDs must be spelled the same way, or each lookup in this group misses.
  ''' </summary>
  Public ReadOnly Property PurchaseRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' This is a text-box input with the standard five validators that follow. Changing its spelling
  ''' means changing the property name and the ID string together.
  ''' </summary>
  Public ReadOnly Property PurchaseRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property PurchaseRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property PurchaseRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property PurchaseRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property PurchaseRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property PurchaseRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("PurchaseRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The SupportRepresantative group has the same seven-control layout and the same Represantative
  ''' spelling as the purchase group above. Its IDs differ only in the leading word.
  ''' </summary>
  Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The input is looked up by the full SupportRepresantative ID. Its validators are separate
  ''' lookups and are not reached through this text box.
  ''' </summary>
  Public ReadOnly Property SupportRepresantative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property SupportRepresantativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupportRepresantativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The SupplierType input is a text box, not a drop-down. So, unlike CategoryID, this group
  ''' includes a max-length validator.
  ''' </summary>
  Public ReadOnly Property SupplierTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The CType here throws InvalidCastException if the markup declares SupplierType as a drop-down
  ''' or another control type.
  ''' </summary>
  Public ReadOnly Property SupplierType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("SupplierType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property SupplierTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property SupplierTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("SupplierTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The Explanations group follows the standard text-box layout: caption, input and five
  ''' validators.
  ''' </summary>
  Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' Explanations is a FieldValueTextBox like the other text inputs. Any length limit on it comes
  ''' from the max-length validator below, not from this property.
  ''' </summary>
  Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The CustomerSince group is a text-box group with one extra control, an FvDsHyperLink, which
  ''' makes eight lookups for this field.
  ''' </summary>
  Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The input is a plain FieldValueTextBox. Any check on what is typed into it rests with the
  ''' validators below, not with this cast.
  ''' </summary>
  Public ReadOnly Property CustomerSince() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("CustomerSince"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property CustomerSinceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  ''' <summary>
  ''' FvDsHyperLink, like FvLlsHyperLink, resolves without a namespace qualifier. It is the only
  ''' extra control in the CustomerSince group.
  ''' </summary>
  Public ReadOnly Property CustomerSinceFvDsHyperLink() As FvDsHyperLink
    Get
      Return CType(Me.FindControlRecursively("CustomerSinceFvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property


  ''' <summary>
  ''' The ABN group returns to the standard seven-control text-box layout.
  ''' </summary>
  Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("ABNLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The ID is the short string ABN. The ABNBranch controls below use longer IDs that start with
  ''' the same letters.
  ''' </summary>
  Public ReadOnly Property ABN() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("ABN"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ABNRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("ABNRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ABNTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("ABNTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ABNFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("ABNFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ABNRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("ABNRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ABNCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("ABNCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property


  ''' <summary>
  ''' The ABNBranch group is the last of the ten field groups and repeats the ABN layout under the
  ''' ABNBranch prefix.
  ''' </summary>
  Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(Me.FindControlRecursively("ABNBranchLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

  ''' <summary>
  ''' The input is fetched with the full ABNBranch ID. This property and ABN are separate lookups
  ''' with separate ID strings.
  ''' </summary>
  Public ReadOnly Property ABNBranch() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(Me.FindControlRecursively("ABNBranch"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property ABNBranchRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(Me.FindControlRecursively("ABNBranchRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  Public ReadOnly Property ABNBranchTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(Me.FindControlRecursively("ABNBranchTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property ABNBranchFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(Me.FindControlRecursively("ABNBranchFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

  Public ReadOnly Property ABNBranchRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(Me.FindControlRecursively("ABNBranchRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property

  Public ReadOnly Property ABNBranchCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(Me.FindControlRecursively("ABNBranchCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

#End Region


#Region "Helper Functions"

  ''' <summary>
  ''' The readWrite flag is passed through to GetRecordData unchanged. The CType throws
  ''' InvalidCastException if the returned record is not a GalveTor.Business.SupplierRecord, and
  ''' Nothing passes through as Nothing. Overloads keeps the base GetRecord signatures callable
  ''' beside this one.
  ''' </summary>
  Public overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierRecord

    Return CType(Me.GetRecordData(readWrite), GalveTor.Business.SupplierRecord)

  End Function

  ''' <summary>
  ''' Shadows hides the base Page member rather than overriding it. Code holding this control
  ''' through a base-typed reference still gets the base Page; only references typed as
  ''' SupplierRecordControl see BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' CType throws InvalidCastException if the hosting page does not derive from BasePage. It
      ' returns Nothing while MyBase.Page is Nothing, for example before the control is added to a
      ' page.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property


#End Region

End Class

End Namespace
