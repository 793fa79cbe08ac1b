' Gives typed access to the controls of one supplier-task entry form and returns the record bound
' to it as a SupplierTaskRecord. The form is built from field groups. Each group has a caption
' literal, an input control and a set of validators, plus a hyperlink for TaskDate and
' SupplierCode. Every accessor searches the child controls by ID each time it is read, so the
' class keeps no state of its own. Data goes through the inherited GetRecordData, which GetRecord
' narrows to the business record type. Option Strict On makes every one of these narrowings an
' explicit CType.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Utils

#End Region


' Visual Studio seems to need the Namespace declaration on a separate line from the Partial Class declaration.

Namespace UI.Controls.AddSupplierTaskPage

#Region "Section 1: Do not modify this section."

  ''' <summary>
  ''' The Designer attribute selects the read/write designer for design-time editing.
  ''' PersistChildren(True) keeps child controls as nested markup inside the tag. In the ToolboxData
  ''' template, {0} is replaced with the registered tag prefix when the control is dropped from the
  ''' toolbox.
  ''' </summary>
  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.PersistChildren(True)> _
  <System.Web.UI.ToolboxData("<{0}:SupplierTaskRecordControl runat=server></{0}:SupplierTaskRecordControl>")> _
  Public Class SupplierTaskRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The hook-up routine runs inside the constructor. Anything added there therefore runs before
    ''' the control is placed in a page's control tree, and before its declared children exist.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Section 2: You may modify this section."

#Region "EventSection"

#Region "EventHookupSection"


    ''' <summary>
    ''' Starts empty, so construction currently has no side effects. Any handler wired here must not
    ''' depend on Page or on the accessors below returning controls, because at constructor time
    ''' both can still be Nothing.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

      ' Write any special event hookup statements in this function.

    End Sub

#End Region

#End Region

#End Region


#Region "Section 3: Do not modify this section."
#Region "Accessors"

    ''' <summary>
    ''' Every accessor in this region uses the same pattern: a recursive search by the literal ID,
    ''' then a cast. The search is repeated on each read, so code that reads a property many times
    ''' should keep the result in a local variable. Shadows hides any base member of the same name.
    ''' A caller holding a base-typed reference therefore gets the base member, not this one.
    ''' </summary>
    Public Shadows ReadOnly Property SupplierTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' CType passes Nothing through unchanged, so an ID that is not found yields Nothing rather
        ' than an error. A control with this ID but a different type makes CType throw
        ' InvalidCastException.
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property

    Public Shadows ReadOnly Property SupplierTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

  
    Public Shadows ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' The task ID is a display-only FieldValueLiteral. Unlike every other field in this form, it
    ''' has no validators attached, so no check in this form applies to its value.
    ''' </summary>
    Public Shadows ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' TaskDate is a free-text box. Date checking is left entirely to the validators that follow,
    ''' since the text box itself accepts any string.
    ''' </summary>
    Public Shadows ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    ''' <summary>
    ''' Each text field has the same five validators: required, maximum length, field value,
    ''' record-control custom and plain custom. Renaming a field means renaming all five IDs in the
    ''' markup as well, or these lookups return Nothing.
    ''' </summary>
    Public Shadows ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public Shadows ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' The hyperlink type is unqualified and is resolved through the Imports at the top of the
    ''' file. The lookup still matches purely on the ID string.
    ''' </summary>
    Public Shadows ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' SupplierCode is a drop-down rather than a text box. Its validator group therefore has no
    ''' TextBoxMaxLengthValidator, only the required, field-value and two custom validators.
    ''' </summary>
    Public Shadows ReadOnly Property SupplierCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    ''' <summary>
    ''' Like the TaskDate link, this hyperlink belongs to the field it is named after. Its lookup
    ''' matches on the ID string.
    ''' </summary>
    Public Shadows ReadOnly Property SupplierCodeFvLlsHyperLink() As FvLlsHyperLink
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierCodeFvLlsHyperLink"), FvLlsHyperLink)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' TaskDescription returns to the text-box pattern, with the full five-validator set and no
    ''' companion hyperlink.
    ''' </summary>
    Public Shadows ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public Shadows ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierContactLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    ''' <summary>
    ''' SupplierContact, PurchasingRepresentative and Explanations repeat the TaskDescription layout
    ''' exactly: a caption literal, a text box and five validators, each found by its own ID.
    ''' </summary>
    Public Shadows ReadOnly Property SupplierContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public Shadows ReadOnly Property SupplierContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property SupplierContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "SupplierContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public Shadows ReadOnly Property PurchasingRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property PurchasingRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
  
    Public Shadows ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
  
    Public Shadows ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
    Public Shadows ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
  
    Public Shadows ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
  

  
#End Region

  
    ' Basic properties
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SupplierTaskRecord

      ' The readWrite flag is passed straight through to the inherited GetRecordData, which
      ' decides how the record is obtained. This method adds only the null check and the narrowing
      ' cast.
      Dim record As BaseClasses.IRecord = GetRecordData(readWrite)

      ' A missing record is returned as Nothing rather than raising an error, so callers must
      ' check before reading fields.
      If record Is Nothing Then
        Return Nothing
      End If
      
      ' The cast succeeds only when the underlying record is a SupplierTaskRecord. Any other
      ' IRecord implementation throws InvalidCastException here instead of returning Nothing.
      Return CType(record, GalveTor.Business.SupplierTaskRecord)

    End Function

  
  ''' <summary>
  ''' Shadows the inherited Page so that callers get BaseClasses.Web.UI.BasePage members without
  ''' casting. Inside a page derived from BasePage, the cast returns that page. Inside a plain
  ''' System.Web.UI.Page, it throws InvalidCastException.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' MyBase.Page is Nothing until the control is added to a page. In that case this property
      ' also returns Nothing, because CType passes Nothing through.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

End Namespace
