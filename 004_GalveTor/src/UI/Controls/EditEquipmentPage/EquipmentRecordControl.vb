' Exposes the controls of an equipment edit form as typed, read-only properties and hands the
' form's data record back as a business EquipmentRecord. Every property getter searches the child
' controls, starting from this control, for a fixed ID string and casts the match with CType. The
' ID strings here and the IDs in the markup must therefore stay identical. No lookup result is
' kept in a field, so each read of a property repeats the search. The inherited
' BaseApplicationRecordControl supplies GetRecordData, and GetRecord only narrows its result to
' the equipment record type. Option Strict is on, which is why each conversion from the found
' control to a concrete control type is written out as an explicit CType rather than left
' implicit.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports GalveTor.UI
Imports GalveTor.Business

#End Region
  
Namespace UI.Controls.EditEquipmentPage

#Region "Class Definition"

'''<summary>
'''Represents the user interface and controller logic for user control EquipmentRecordControl.ascx.
'''</summary>
<System.Web.UI.ToolboxData("<{0}:EquipmentRecordControl runat=server></{0}:EquipmentRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EquipmentRecordControl
        Inherits GalveTor.UI.BaseApplicationRecordControl

    ''' <summary>
    ''' Runs the hookup routine once for each new instance, before this control takes part in any
    ''' page lifecycle event. Handlers wired there are therefore in place for the whole request. At
    ''' this point the control has not been added to a page, so Page, and the Shadows Page property
    ''' below, is still Nothing. Code placed in AddSpecialEventHookUps must not depend on it.
    ''' </summary>
    Public Sub New()
    
        ' Call the special event hook up method
        AddSpecialEventHookUps()
       
    End Sub

#Region "Event Handler Hookup Code"

    ''' <summary>
    ''' Public, so it can also be called after construction. It keeps no flag recording an earlier
    ''' run, so anything added to its body runs again on every extra call, on top of the call the
    ''' constructor already made.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    
    End Sub
    
#End Region

#Region "Control Methods"

    ''' <summary>
    ''' Returns a populated and synchronized data record.
    ''' </summary>
    ''' <returns>An EquipmentRecord object with the contents of the userinterface or Nothing (in Visual Basic) or a null reference (in C#) if the record does not exist and cannot be created.</returns>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord

        ' Delegates to the inherited GetRecordData, passes readWrite through unchanged, and
        ' narrows the result to EquipmentRecord. A Nothing result stays Nothing through CType. A
        ' result that is not an EquipmentRecord, or a type derived from it, raises
        ' InvalidCastException here, at the point of the call, rather than later in the caller.
        Return CType(Me.GetRecordData(readWrite), GalveTor.Business.EquipmentRecord)

    End Function

    ''' <summary>
    ''' The current page object, cast to a BaseClasses.Web.UI.BasePage.
    ''' </summary>
    ''' <value>The current page object, cast to a BaseClasses.Web.UI.BasePage.</value>
    ''' <remarks>Use this property to access methods on the BaseClasses.Web.UI.BasePage.</remarks>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows hides the inherited Page by name. Only code that holds this object typed as
            ' EquipmentRecordControl gets the BasePage-typed value. Code reaching the object
            ' through a base-class reference still gets the inherited Page. If the hosting page
            ' does not derive from BaseClasses.Web.UI.BasePage, the cast throws
            ' InvalidCastException. Before the control joins a page, MyBase.Page is Nothing, and
            ' so is this result.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
  
#End Region

#Region  "Helper Properties"
  
  
    ''' <summary>
    ''' The header controls, an icon and a title, are looked up the same way as the field controls,
    ''' but no validator properties are tied to them. Because the search starts at Me, only controls
    ''' inside this user control's own subtree can be returned.
    ''' </summary>
    Public ReadOnly Property EquipmentDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property EquipmentDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' From here on, each data field follows one pattern: a Literal caption, the input control,
    ''' then the validators named after the field. The ID literal is matched only when the property
    ''' is read. Renaming a control in the markup without changing the string here therefore
    ''' compiles cleanly and fails only when the property is read.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The expected type is FieldValueTextBox, and the check happens at run time. For example, if
    ''' the markup held a FieldValueDropDown with the ID EquipmentCode, the project would still
    ''' compile, but the first read of this property would throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The validator is fetched, not created. Its target control and settings come from the markup,
    ''' and this getter only returns the existing instance. Any change a caller makes to the
    ''' returned object therefore acts on the validator that is actually on the page for this
    ''' request.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' A max-length validator property exists for every text-box field in this class. The
    ''' EquipmentTypeCode drop-down is the one field that has none.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property EquipmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' Each field exposes two separate custom validator controls, a RecordControlCustomValidator
    ''' and a plain CustomValidator. They have separate IDs and separate instances, so changing one
    ''' leaves the other as it was.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property EquipmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Description repeats the EquipmentCode set of seven lookups, each with its own ID string. If
    ''' a copied getter kept an ID from another field whose control type matches, it would quietly
    ''' return the other field's control, and no cast error would reveal the mix-up.
    ''' </summary>
    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            ' Reading a validator property does not run any validation. The getter only finds and
            ' casts the control, and the checks run when the page validates.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' EquipmentTypeCode also has seven properties, but a different seven from the text fields. It
    ''' has no max-length validator, and it adds an FvLlsHyperLink next to its drop-down.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' This is the only drop-down input in the class; every other field input is a
    ''' FieldValueTextBox. Code that walks the field validators by name must not expect a
    ''' TextBoxMaxLengthValidator for this field.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' RequiredFieldValidator, FieldValueValidator and the two custom validators appear for every
    ''' field, this drop-down included. Only the max-length check varies from field to field.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This property is the only one in the class declared as FvLlsHyperLink. The markup control
    ''' with this ID must be of that type from GalveTor.UI.Controls.Popups, or the cast throws.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
        Get
            ' Unlike the three FvDsHyperLink properties, which each sit beside a date text box,
            ' this link is paired with a drop-down field.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The date is held in a text box, so callers get the control and its text. This class performs
    ''' no date parsing or conversion of its own.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            ' WarrantyStartDate carries eight properties: the seven shared by text fields plus its
            ' FvDsHyperLink.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This is one of three FvDsHyperLink properties, each beside a date text box:
    ''' WarrantyStartDate, WarrantyEndDate and PurchaseDate. A new date field that needs the same
    ''' link must get its own property and a matching markup ID.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Nothing in this class compares WarrantyEndDate with WarrantyStartDate. Any ordering rule
    ''' between the two dates is not applied by this control's own code.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This link has the same type as the start-date link. The two are told apart only by their ID
    ''' strings, so swapping those strings would not cause a cast error.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The cost is entered in a text box as well, so its value reaches callers as text. This class
    ''' applies no numeric format or range of its own.
    ''' </summary>
    Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Every field here has a RequiredFieldValidator property, including the notes fields. The
    ''' property existing does not make a field mandatory; the validator's configuration in the
    ''' markup decides that.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Model, ModelYear and ModelNotes share a name prefix but use distinct ID strings. Keep those
    ''' IDs distinct in the markup so that each getter finds its own control.
    ''' </summary>
    Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ModelRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ModelTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ModelFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ModelRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Callers reading the year get the text box itself and must convert its text themselves,
    ''' because no conversion to a number happens in this class.
    ''' </summary>
    Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ModelYearRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ModelYearTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ModelYearFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ModelYearRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelYearCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Each getter call runs a fresh recursive search. Code that reads SerialNo several times in
    ''' one request can keep the returned control in a local variable to avoid repeating the walk.
    ''' </summary>
    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' PurchaseDate is the third date field with a linked FvDsHyperLink. Like the warranty dates,
    ''' it is handled here only as a text box.
    ''' </summary>
    Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' PurchaseAmount and WarrantyCost use the same control and validator types. If their ID
    ''' strings were swapped, no cast would fail, and the mix-up would show only in the data.
    ''' </summary>
    Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property PurchaseAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Vendor is a free-text field, not a drop-down like EquipmentTypeCode, so no popup link
    ''' property goes with it.
    ''' </summary>
    Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property VendorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property VendorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property VendorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property VendorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property VendorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The notes fields use the same FieldValueTextBox type as the one-line fields. Any difference
    ''' in how the box looks comes from the markup, and this class treats every text input alike.
    ''' </summary>
    Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ModelNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ModelNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ModelNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ModelNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' GeneralNotes has the full text-field set of seven lookups. Its max-length validator is the
    ''' only length check this class exposes for it.
    ''' </summary>
    Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Status is a text box like the other inputs rather than a drop-down. Nothing in this class
    ''' limits it to a fixed set of values.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This is the last lookup in the class. Adding a field to the form means adding its properties
    ''' here in the same shape, with IDs matching the markup, because none of these accessors are
    ''' produced at run time.
    ''' </summary>
    Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

#End Region

End Class

#End Region

End Namespace
