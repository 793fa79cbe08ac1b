' Gives typed access to the child controls of one customer-task row and to its CustomerTaskRecord.
' Each property searches this control's subtree for a fixed id on every read and casts the hit;
' nothing is cached. Apart from the selection radio button, the row has a read-only literal for
' the task id, a date text box paired with a hyperlink control, and several text fields, each with
' its own validator lookups. GetRecord narrows the base record data, and Page narrows the host
' page.
Namespace UI.Controls.EditCustomerPage

''' <summary>
''' Design-time only: these attributes set the toolbox tag, keep nested content as child controls,
''' and choose the read-write designer.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CustomerTaskTableControlRecordControl runat=server></{0}:CustomerTaskTableControlRecordControl>")> _
Public Class CustomerTaskTableControlRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' Runs before the control joins a page, so AddSpecialEventHookUps cannot reach Page or any child
  ''' found by the properties below.
  ''' </summary>
  Public Sub New()
    AddSpecialEventHookUps()
  End Sub

#Region "Getting controls from Page methods"

  ''' <summary>
  ''' Selection radio button for this row. Its id differs from the address row's, so the two row
  ''' controls cannot share lookup code by id.
  ''' </summary>
  Public ReadOnly Property CustomerTaskRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
      ' CType returns Nothing when the search finds nothing and throws InvalidCastException when
      ' the id belongs to a control of another type.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
  End Property

  ''' <summary>
  ''' TaskID is a FieldValueLiteral, a display-only control, and it has no validator accessors. The
  ''' id is shown in the row but has no input control here.
  ''' </summary>
  Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' TaskDate is a text box, so the date arrives as text. This class does no parsing; any date
  ''' check comes from the validators looked up below.
  ''' </summary>
  Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

  Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property

  ''' <summary>
  ''' The max-length validator applies to the date's text form, not to the date value, because the
  ''' field is a text box.
  ''' </summary>
  Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property

  Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property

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
  ''' FvDsHyperLink is used unqualified, so it resolves from this namespace or an imported one
  ''' rather than from BaseClasses.Web.UI.WebControls like its neighbours. It is the only companion
  ''' control attached to a field in this class.
  ''' </summary>
  Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
    End Get
  End Property

  ''' <summary>
  ''' The description, explanation, contact and sales fields each follow the six-member pattern: the
  ''' input text box, then required, max-length, field-value, record-control custom and custom
  ''' validators.
  ''' </summary>
  Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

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

  Public ReadOnly Property Explanations1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property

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
  ''' CustomerContact and SalesRepresentative are plain text boxes, not drop-downs, so no list of
  ''' choices is bound to them here.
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

  Public ReadOnly Property SalesRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property

  '
  ' To customize, override this GetRecord function. 
  '
  Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord
    ' readWrite is passed to the base class unchanged; its meaning is defined there.
    Dim r As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    ' A missing record returns Nothing before the cast, so callers must check for Nothing.
    If r Is Nothing Then
      Return Nothing
    End If
    ' Throws InvalidCastException if the base returns an IRecord that is not a CustomerTaskRecord.
    Return DirectCast(r, GalveTor.Business.CustomerTaskRecord)
  End Function

#End Region

  ''' <summary>
  ''' Called once from New; the body is empty, so no handlers are wired at construction.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' Shadows the base Page. Only references typed as this class get the BasePage view; base-typed
  ''' references see the original property.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Returns Nothing before the control is placed in a page, and throws InvalidCastException if
      ' the host page does not derive from BasePage.
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

End Class

End Namespace
