#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports GalveTor.UI

Imports GalveTor.Business

#End Region

  
Namespace UI.Controls.EditProductPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' The designer attributes only affect design-time tooling. The {0} in ToolboxData is replaced by
''' the page's tag prefix when the control is dropped from the toolbox. PersistChildren(True) keeps
''' child controls as nested markup rather than as properties. Runtime behaviour comes from
''' BaseApplicationRecordControl and the child controls looked up below.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ProductRecordControl runat=server></{0}:ProductRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 2: An Event Hook-up function."

        ''' <summary>
        ''' This runs before the page parser adds any child controls. Anything hooked up from here
        ''' cannot yet reach the field controls through the properties below.
        ''' </summary>
        Public Sub New()
            ' The implicit MyBase.New() runs before this line, so base-class construction has
            ' already finished when the hook-up method is called. With that method's empty body,
            ' the call leaves the control exactly as the base constructor built it.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This method is not Overridable. A derived class that declares a method of this name only
        ''' shadows it, and the constructor above still calls this empty version.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
#End Region

#Region "Section 3: Do not modify this section."

#End Region

#Region "Section 4: The Control Model."

        ''' <summary>
        ''' Every property in this region searches the child tree again on each access, because
        ''' nothing is cached. Reading the same property many times in a loop repeats the recursive
        ''' search each time. The string must match the control's ID in the markup. If that ID
        ''' belongs to a control of another type, CType throws InvalidCastException. A Nothing
        ''' result from the search passes through CType as Nothing, so check it before use.
        ''' </summary>
        Public ReadOnly Property ProductDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The search is rooted at Me rather than at the page, so the icon has to be placed
                ' where this record control's child tree can reach it. Every property in this
                ' class searches for an ID string identical to its own name, here
                ' "ProductDialogIcon". A new property should keep that rule so that the property
                ' list also serves as the list of expected markup IDs.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' The title is the only Literal here whose ID does not end in "Label". Each of the other
        ''' ten Literals pairs with one field, while this one belongs to no field and has no
        ''' validators.
        ''' </summary>
        Public ReadOnly Property ProductDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each label is found by its field's ID plus "Label", so "ProductCode" gives
        ''' "ProductCodeLabel". The label and the field are separate searches, so a control renamed
        ''' in the markup affects only the properties whose strings name it.
        ''' </summary>
        Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' A missing label makes only this property return Nothing. The field and its
                ' validators are searched independently, so one absent control does not stop the
                ' others in the group from resolving.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each text field is paired with validators looked up by the field's ID plus a fixed
        ''' suffix. If a field's ID is renamed in the markup, every matching validator ID and every
        ''' string here must change with it, or these properties stop finding them.
        ''' </summary>
        Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' ProductCode opens a block of eight text-box fields that share one layout of
                ' seven lookups each: the Label Literal, this FieldValueTextBox and five
                ' validators, 56 properties in all. Callers get the field already typed as
                ' FieldValueTextBox and need no further cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' ProductCode has five validators: required field, maximum length, field value,
        ''' record-level custom and plain custom. The same five-member set repeats for ProductName,
        ''' StockCode, CustomersPartCode, UnitCode, ProductType, ShortDescription and Explanations.
        ''' Code that walks the fields by suffix can rely on all five only for those eight.
        ''' </summary>
        Public ReadOnly Property ProductCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The ID is the field ID joined to a fixed suffix: "ProductCode" &
                ' "RequiredFieldValidator" gives "ProductCodeRequiredFieldValidator". Nine of the
                ' ten field groups declare a property with this suffix; Active has none.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' TextBoxMaxLengthValidator appears only beside the eight FieldValueTextBox fields.
        ''' CategoryID and Active have no property with this suffix, so a loop over all field IDs
        ''' that appends it has no declared property to match for those two.
        ''' </summary>
        Public ReadOnly Property ProductCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' FieldValueValidator, RecordControlCustomValidator and CustomValidator are the three
        ''' suffixes that every one of the ten field groups carries. They are the only suffixes a
        ''' loop over all fields can append without special cases for particular groups.
        ''' </summary>
        Public ReadOnly Property ProductCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Under Option Strict On, narrowing from the search result to the validator type
                ' has to be written as CType, which is why each property performs its own cast
                ' instead of relying on an implicit conversion.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The record-level custom validator and the plain custom validator are separate controls
        ''' with separate IDs. Each must be looked up on its own, and finding one says nothing about
        ''' whether the other exists.
        ''' </summary>
        Public ReadOnly Property ProductCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' This ID differs from the plain custom validator's ID only by the "RecordControl"
                ' infix. Dropping that infix from the string would make this property search for
                ' "ProductCodeCustomValidator" instead, and the CType target here would then
                ' decide whether that control passes the cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ProductCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The two custom validators come from separate searches, so a method that inspects
                ' both for one field walks the child tree twice for that field alone.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The ProductName group repeats the ProductCode layout with only the prefix changed. Its
        ''' seven strings are "ProductName" followed by "Label", nothing, and then the five
        ''' validator suffixes.
        ''' </summary>
        Public ReadOnly Property ProductNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ProductNameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Nothing in this class sets any property on a validator; each property only hands
                ' back the control found under its ID. Whatever a validator checks is therefore
                ' configured outside these lookups.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ProductNameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' No length value appears anywhere in this class, so the permitted length of
                ' ProductName cannot be changed here. This property only returns whichever control
                ' carries the ID.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductNameCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The StockCode group is the third of the eight text-box groups. Its IDs run from
        ''' "StockCodeLabel" through "StockCodeCustomValidator", following the same
        ''' prefix-plus-suffix rule.
        ''' </summary>
        Public ReadOnly Property StockCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property StockCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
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
                ' Each FieldValueValidator is looked up per field, so reaching all ten of them
                ' through these properties costs ten separate searches from Me.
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The full "CustomersPartCode" prefix is part of every string in this group, for example
        ''' "CustomersPartCodeRecordControlCustomValidator". Any new lookup for this field must copy
        ''' the prefix in full.
        ''' </summary>
        Public ReadOnly Property CustomersPartCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomersPartCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CustomersPartCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Traced for this field: "CustomersPartCode" & "RequiredFieldValidator" =
                ' "CustomersPartCodeRequiredFieldValidator", which is the exact string passed to
                ' the search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CustomersPartCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Checking lengths across all eight text fields through these properties means
                ' eight searches, one per TextBoxMaxLengthValidator property.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomersPartCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CustomersPartCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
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

        ''' <summary>
        ''' UnitCode is the fifth of the eight text-box groups and the last one before CategoryID
        ''' breaks the seven-property pattern.
        ''' </summary>
        Public ReadOnly Property UnitCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property UnitCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' UnitCode is cast to FieldValueTextBox, so it is a text box with its own length
                ' validator, unlike the CategoryID drop-down that follows.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property UnitCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property UnitCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The CategoryID group still has seven properties, but their makeup differs from the
        ''' text-box groups: the Label, the drop-down, four validators and CategoryIDFvLlsHyperLink.
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CategoryID is a drop-down rather than a text box, so its validator group has no
        ''' TextBoxMaxLengthValidator, only four members. Code that treats every field alike has to
        ''' allow for the missing length validator here.
        ''' </summary>
        Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Of the two fields that are not text boxes, only CategoryID has a RequiredFieldValidator
        ''' property; Active has none.
        ''' </summary>
        Public ReadOnly Property CategoryIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The drop-down's validator IDs follow the same rule as the text fields: "CategoryID"
        ''' &amp; "FieldValueValidator" gives this string.
        ''' </summary>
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
        ''' Unlike the other properties, this type name is unqualified. It resolves through the
        ''' Imports at the top of the file, so changing those Imports can change which type the cast
        ''' targets.
        ''' </summary>
        Public ReadOnly Property CategoryIDFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' CategoryIDFvLlsHyperLink is the only control in a field group that is neither
                ' the field, its label nor a validator. A loop over validator suffixes has to skip
                ' it, and a loop over group members has to allow for it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The ProductType group returns to the seven-property text-box layout.
        ''' </summary>
        Public ReadOnly Property ProductTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ProductType() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Despite "Type" in its name, ProductType is cast to FieldValueTextBox, not to a
                ' drop-down. It therefore carries the length validator that CategoryID lacks.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductType"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ProductTypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ProductTypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductTypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ProductTypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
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

        ''' <summary>
        ''' ShortDescription is the seventh text-box group, with the same seven lookups as
        ''' ProductCode.
        ''' </summary>
        Public ReadOnly Property ShortDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ShortDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' ShortDescription and Explanations have the same property types as the code
                ' fields. Nothing in this class treats a descriptive text field differently from a
                ' short code field.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ShortDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShortDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ShortDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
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
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Explanations is the last of the eight text-box groups; only the Active check box follows
        ''' it.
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
                ' This is the eighth and last TextBoxMaxLengthValidator property, which matches
                ' the eight FieldValueTextBox fields one for one.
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
        ''' The Active group has five properties: the label, the check box and three validators. It
        ''' is the smallest field group in the class.
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Active is a check box with only three validators. No ActiveRequiredFieldValidator or
        ''' ActiveTextBoxMaxLengthValidator is declared, so a lookup built from the usual suffixes
        ''' has no property to match.
        ''' </summary>
        Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueCheckBox)
            End Get
        End Property

        Public ReadOnly Property ActiveFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Active's validator IDs follow the same field-plus-suffix rule: "Active" &
                ' "FieldValueValidator" gives this string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ActiveRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ActiveCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This is the last of 70 control lookups in the class: 2 for the dialog header, 56
                ' for the text-box groups, 7 for CategoryID and 5 for Active. Among them are 47
                ' validator properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


        ''' <summary>
        ''' This casts whatever GetRecordData returns to ProductRecord. A record of any other type
        ''' throws InvalidCastException, and Nothing is returned as Nothing. The meaning of
        ''' readWrite is left entirely to GetRecordData.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductRecord

            ' The readWrite flag is passed straight through and no result is stored, so each call
            ' runs GetRecordData again. Whether two calls return the same object is decided by
            ' that method, not here.
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.ProductRecord)

        End Function

        ''' <summary>
        ''' This uses Shadows, not Overrides, so the typed Page applies only when the control is
        ''' referenced as ProductRecordControl. Through a base-class reference, the base Page
        ''' property is used instead. The cast throws InvalidCastException if the hosting page does
        ''' not derive from BasePage. It returns Nothing while the control is not yet on a page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' MyBase is needed to reach the inherited member, because an unqualified Page
                ' inside this Get would name this shadowing property rather than the base one.
                Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    
End Class

#End Region

End Namespace
