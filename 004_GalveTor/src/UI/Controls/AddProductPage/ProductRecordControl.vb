' Gives typed access to the child controls of the product record editing control. Each product
' field has a caption literal, an input and a group of validators, plus a dialog icon and title.
' Every getter repeats a lookup by control ID and casts the result, so nothing is cached and a
' renamed or retyped control in the markup fails only when its getter runs. GetRecord and Page
' narrow the inherited record and page to the product record and base page types, and the
' constructor runs base setup before the hook-up method.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports GalveTor.Business

#End Region

  
Namespace UI.Controls.AddProductPage

#Region "Class ProductRecordControl"

'
' Purpose: Server-side implementation of the ProductRecordControl class.
'
' Description:
' The ProductRecordControl class is the ASP.NET server control that represents 
' the presentation of the ProductRecord Record in the
'  web page.  It contains methods and properties to 
' populate and update the UI with the values of the Record.
'
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ProductRecordControl runat=server></{0}:ProductRecordControl>")> _
Public Class ProductRecordControl
    Inherits BaseApplicationRecordControl
        
    Public Sub New()
		    
        MyBase.New()
    ' Called only after MyBase.New has finished, so anything attached here sees an initialised
    ' control; it runs once for each new instance.
    AddSpecialEventHookUps
    End Sub
    
    ''' <summary>
    ''' Empty body, so the constructor's call to it has no effect; handlers added here would be
    ''' attached for every instance at construction time.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
		
    End Sub
		
    Public ReadOnly Property ProductDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' The lookup is by the ID string under this control; CType throws InvalidCastException
            ' when a control with that ID is not an Image, and a Nothing result comes back as
            ' Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    Public ReadOnly Property ProductDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID is a plain string, so a typo or a renamed markup control is not caught at
            ' compile time and only shows when this getter is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' No field stores the found control, so each read searches again; a method that uses a
            ' control several times can keep it in a local variable.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Product code input; its cast target is FieldValueTextBox, so the markup control with
            ' this ID must be of that type or a subclass.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property ProductCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Validator IDs follow the pattern field name plus validator kind, here ProductCode
            ' plus RequiredFieldValidator, and the getter only works while the markup keeps that
            ' exact ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' No length limit is set in this class; the getter only returns the validator control
            ' so callers can read or change its settings.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' A separate check on the same input; each validator kind has its own ID, so removing
            ' one from the markup leaves the other validators' getters working.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Each text field exposes two custom validators, a RecordControlCustomValidator and a
            ' plain CustomValidator, under different IDs, so code must use the property for the
            ' kind it means.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Last of the five product code validators; the same five kinds repeat for every text
            ' field below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Most of the following fields repeat the product code layout: caption literal, input,
            ' then the validators in the same order.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Cast to FieldValueTextBox like the product code input; only the ID differs.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property ProductNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Found by the ID ProductNameRequiredFieldValidator; renaming the validator in the
            ' markup requires changing this string too.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' When the lookup yields Nothing, reading any member of the result raises
            ' NullReferenceException, so check it in code paths where the markup may omit the
            ' validator.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductNameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductNameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductNameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain CustomValidator for the product name, distinct from the record-level one
            ' above.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: DropDownList Web server control.
    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            ' The category input is a drop-down, not a text box, so this cast targets
            ' FieldValueDropDown; a text box with this ID would make the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' The category group exposes no TextBoxMaxLengthValidator: its validators are
            ' required, field value and the two custom kinds.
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
            ' Record-level custom validator for the category, found by its own ID like the text
            ' fields' ones.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property CategoryIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain custom validator for the category; the category group ends with the extra
            ' hyperlink getter below.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
        Get
            ' Extra control found only in the category group; typed with FvLlsHyperLink through
            ' the imports, and looked up and cast the same way as the rest.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property
    
    Public ReadOnly Property StockCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Stock code group: same five validator kinds and text-box input as the product code.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Cast to FieldValueTextBox; the value it holds is neither read nor written in this
            ' class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property StockCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Exposed so code can test or switch the required check for the stock code; this class
            ' does not change it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property StockCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property StockCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Same by-ID lookup and cast as the other field value validators, under the StockCode
            ' prefix.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property StockCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property StockCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Plain custom validator for the stock code, closing the group.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property CustomersPartCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Customers part code group, again in the text-box layout with all five validator
            ' kinds.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property CustomersPartCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' The ID must match the markup; the getter has no fallback if it does not.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property CustomersPartCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property CustomersPartCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Each call repeats the search, so a loop over many fields' validators searches the
            ' control tree once per property read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property CustomersPartCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Cast to FieldValueValidator; a different validator type under this ID throws at run
            ' time.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property CustomersPartCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property CustomersPartCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property UnitCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Unit code group follows, in the same layout as the text fields above.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property UnitCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Cast to FieldValueTextBox; changing this input to a drop-down in the markup would
            ' need this cast changed too.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property UnitCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Required check for the unit code; like the other required validators it is returned,
            ' not configured, by this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property UnitCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property UnitCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property UnitCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' The record-level custom validator for the unit code is distinct from the plain
            ' CustomValidator below, each found by its own ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property UnitCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Product type group, in the text-box layout with five validator kinds.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property ProductType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Product type is entered as free text through a FieldValueTextBox, not chosen from a
            ' list.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property ProductTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Length validator for the product type, with no limit fixed in this class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Field value validator for the product type; the lookup goes through the same
            ' MiscUtils helper as every other getter.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductTypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ProductTypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Department number group, again text-box based with the full validator set.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property DepartmentNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Although the name ends in No, the input is a FieldValueTextBox, so the control type
            ' alone does not restrict it to digits.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property DepartmentNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' Required check for the department number, found under its own prefixed ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Field value check on the department number; this class sets no rules on it and only
            ' returns the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property DepartmentNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ShortDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Short description group, same text-box layout.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property ShortDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property ShortDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property ShortDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Length validator for the short description; no limit is fixed here, so it is
            ' whatever the control carries.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    Public ReadOnly Property ShortDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property ShortDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Record-level custom validator for the short description, paired with the plain
            ' CustomValidator that follows.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ShortDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Explanations group, last of the text-box fields.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: TextBox Web server control.
    Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            ' Explanations input, also a FieldValueTextBox; like the others it is searched for
            ' again on each read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    '  MSDN: Makes the associated input control a required field (not optional).
    Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            ' Length validator for the explanations input; it is the last
            ' TextBoxMaxLengthValidator in the class.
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
            ' Ends the explanations group; the Active group below is shaped differently.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Active group: a caption, a check box input and three validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    '  MSDN: CheckBox Web server control.
    Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Get
            ' Cast target is FieldValueCheckBox; a text box or drop-down with this ID in the
            ' markup would make the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
        End Get
    End Property
    
    Public ReadOnly Property ActiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' No required or length validator is exposed for the check box; only field value and
            ' the two custom validators.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    Public ReadOnly Property ActiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            ' Record-level custom validator for the check box, found and cast like the text
            ' fields' ones.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    Public ReadOnly Property ActiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            ' Last control getter; it shares the lookup-and-cast pattern, so a retyped
            ' ActiveCustomValidator in the markup fails only when this is read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
	
    '  Shortcut to the current record.
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductRecord
        ' GetRecordData is inherited; readWrite is passed through unchanged, so whether the record
        ' is writable is decided there. Being Shadows, this method is reached only through
        ' references typed as ProductRecordControl.
        Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' No current record returns Nothing instead of throwing, so callers must check before
        ' reading fields.
        If rec Is Nothing Then
            Return Nothing
        End If
        ' CType throws InvalidCastException if the base returns a record that is not a
        ' ProductRecord.
        Return CType(rec, GalveTor.Business.ProductRecord)
    End Function
	
    '  Shortcut to the current page.
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Also Shadows, so base-typed references see the plain Page. CType throws if the
            ' hosting page is not a BasePage, and while the control is not on a page MyBase.Page
            ' is Nothing, which passes through.
            Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
        End Get
    End Property
	
    
End Class

#End Region

End Namespace
