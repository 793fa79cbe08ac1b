' Gives code-behind typed access to the edit form for one supplier task record. Each helper
' property searches this control's subtree for a child with a fixed ID on every call and casts it
' to the expected control type, so nothing is cached and renaming a control in markup means
' changing the matching string here. The fields covered are task ID, date, supplier code,
' description, supplier contact, purchasing representative and explanations; each has a label and
' a value control, and every field except the task ID also has a set of validators. GetRecord
' hands back the base class's record as a SupplierTaskRecord, and Page narrows the hosting page to
' BasePage.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.UI
Imports GalveTor.UI.Controls.EditSupplierTaskPage

#End Region

Namespace UI.Controls.EditSupplierTaskPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' PersistChildren(True) keeps nested markup as child controls, which are what the recursive ID
''' lookups below search through.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:SupplierTaskRecordControl runat=server></{0}:SupplierTaskRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class SupplierTaskRecordControl
        Inherits GalveTor.UI.BaseApplicationRecordControl
        
#End Region

#Region "Section 2: Do not modify this section."
    
    ''' <summary>
    ''' Calls the hook-up method from the constructor, so any handlers it adds are attached before
    ''' the control takes part in the page lifecycle, on first requests and postbacks alike.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' The body is empty, so construction attaches no extra handlers. Code added here runs once per
    ''' instance, and child controls declared in markup are added after construction, so helper
    ''' properties read here would not find them.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()


    End Sub ' AddSpecialEventHookUps
#End Region 

#Region "Section 3: You may modify this section."

#Region "Helper Properties"
    
    ''' <summary>
    ''' Every helper follows this pattern: FindControlRecursively walks down from this control
    ''' looking for the ID string, and CType converts what it finds. A control of a different type
    ''' raises InvalidCastException, while a Nothing result passes through as Nothing, so callers
    ''' should check before use.
    ''' </summary>
    Public ReadOnly Property SupplierTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    ''' <summary>
    ''' Literal for the dialog heading. Because the search is repeated on every access, store the
    ''' result in a local when it is used several times in one method.
    ''' </summary>
    Public ReadOnly Property SupplierTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' TaskID is a FieldValueLiteral, so the task ID is shown read-only and has no validators,
    ''' unlike the editable fields below.
    ''' </summary>
    Public ReadOnly Property TaskID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property
    
    Public ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' The date is entered as text in a FieldValueTextBox. The validators and the FvDsHyperLink
    ''' that follow share the TaskDate prefix, and each lookup depends on that exact naming.
    ''' </summary>
    Public ReadOnly Property TaskDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Rejects an empty date. Each validator is fetched by its own ID, so a validator missing from
    ''' the markup surfaces only when its property is read.
    ''' </summary>
    Public ReadOnly Property TaskDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caps the length of the date text, separately from the value check done by the
    ''' FieldValueValidator.
    ''' </summary>
    Public ReadOnly Property TaskDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Checks the entered date as a field value, in addition to the required and length checks
    ''' above.
    ''' </summary>
    Public ReadOnly Property TaskDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Each field has two custom validators, typed RecordControlCustomValidator and
    ''' CustomValidator. The casts must keep those exact types or the lookups fail at run time.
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
    ''' FvDsHyperLink is named without a namespace, so it resolves through the Imports above, which
    ''' include GalveTor.UI and this control's own namespace.
    ''' </summary>
    Public ReadOnly Property TaskDateFvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateFvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property
    
    Public ReadOnly Property SupplierCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' SupplierCode is a FieldValueDropDown rather than a text box, so its validator set has no
    ''' TextBoxMaxLengthValidator and the value comes from the list's items.
    ''' </summary>
    Public ReadOnly Property SupplierCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
    
    Public ReadOnly Property SupplierCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Checks the chosen supplier code as a field value. The dropdown has only this check, the
    ''' required check and the two custom validators.
    ''' </summary>
    Public ReadOnly Property SupplierCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' The supplier field pairs with FvLlsHyperLink, a different link type from the date field's
    ''' FvDsHyperLink, so each property's cast must match its own control.
    ''' </summary>
    Public ReadOnly Property SupplierCodeFvLlsHyperLink() As FvLlsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property
    
    Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Task description text box. It carries the full validator set: required, max length, field
    ''' value and the two custom checks.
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
    
    ''' <summary>
    ''' Found by ID on each read like the other max-length validators; no length limit is set
    ''' anywhere in this class.
    ''' </summary>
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
    ''' Labels are plain Literals, so they expose only display text and no bound field value.
    ''' </summary>
    Public ReadOnly Property SupplierContactLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Supplier contact is free text with the same five validators as the description.
    ''' </summary>
    Public ReadOnly Property SupplierContact() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContact"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    Public ReadOnly Property SupplierContactRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierContactTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierContactFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierContactRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property SupplierContactCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Purchasing representative input. Its validators below follow the same ID scheme of field
    ''' name plus validator kind, which the string literals must mirror.
    ''' </summary>
    Public ReadOnly Property PurchasingRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property PurchasingRepresentativeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Explanations input, the last field. Its required and max-length validators apply to the
    ''' explanation text in the same way as for the other text boxes.
    ''' </summary>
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
    
    ''' <summary>
    ''' Field value check for the explanations text, with the same role it has for the other inputs.
    ''' </summary>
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
    
    ''' <summary>
    ''' Final helper in the set. Adding a field to the form means adding a matching property whose
    ''' ID string and type agree with the markup.
    ''' </summary>
    Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
#End Region  'Helper Properties
    
#End Region

#Region "Section 4: Do not modify this section."

    ''' <summary>
    ''' Returns the record held by the base class through GetRecordData, passing readWrite through
    ''' unchanged. The result is cast to SupplierTaskRecord, so a record of another type raises
    ''' InvalidCastException, and Nothing comes back as Nothing.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As SupplierTaskRecord 
        
        Return CType(Me.GetRecordData(readWrite), SupplierTaskRecord)
        
    End Function
        
    ''' <summary>
    ''' Shadows the base Page with a BasePage-typed version; code that reaches this control through
    ''' a base-class reference still gets the original property. The cast throws
    ''' InvalidCastException if the hosting page does not derive from BasePage, which
    ''' BaseApplicationPage does.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
             Get
                 Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
             End Get
    End Property

#End Region

End Class

End Namespace
