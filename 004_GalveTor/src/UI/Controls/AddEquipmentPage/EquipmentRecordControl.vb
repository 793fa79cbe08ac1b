' Exposes the parts of one equipment record form as typed, read-only properties, and gives typed
' access to the record and page behind them. Each property looks up a child control by a fixed ID
' string with MiscUtils.FindControlRecursively, starting at this control, then casts the result to
' the expected control type. Because of this, the properties only work once the child controls
' exist in the tree. Every field is grouped the same way: a caption literal, an input control and
' a set of validator controls. Picker links sit beside the type input and the date inputs.
' GetRecord and the shadowed Page property narrow base-class results to the application's own
' record and page types.
#Region "Imports statements"

Imports System.Web
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business

#End Region

  
Namespace UI.Controls.AddEquipmentPage

#Region "EquipmentRecordControl Class"

''' <summary>
''' The Designer attribute lets the visual designer treat the control as a read/write container. The
''' toolbox data gives the tag written when the control is dropped onto a page, with {0} replaced by
''' the registered tag prefix. PersistChildren(True) makes nested markup inside the tag parse as
''' child controls. That is what allows the properties below to find inputs and validators that are
''' declared inside the tag.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<System.Web.UI.ToolboxData("<{0}:EquipmentRecordControl runat=server></{0}:EquipmentRecordControl>")> _
<System.Web.UI.PersistChildren(True)> _
Public Class EquipmentRecordControl

    Inherits BaseApplicationRecordControl

#Region "Default Constructor"

    ''' <summary>
    ''' Construction happens before the control is placed in a page's control tree. So nothing run
    ''' from here can rely on Page or on the child controls that the properties below look up.
    ''' </summary>
    Public Sub New()
	
        ' The base constructor runs first, so base-class state exists before any hook-up code
        ' touches this instance.
        MyBase.New
        
        ' Handlers attached from this call are wired once per instance, before any life-cycle
        ' event of the control can fire. They therefore see every event raised afterwards.
        AddSpecialEventHookUps()
    
    End Sub

#End Region

#Region "AddSpecialEventHookUps Method"

    ''' <summary>
    ''' Hook for attaching extra event handlers. It is public and the constructor already calls it,
    ''' so calling it again from outside would attach any handlers it adds a second time, and they
    ''' would then run twice per event. As written it attaches nothing.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Image at the top of the form. Like every property in this region, the getter keeps no cached
    ''' reference. Each read walks the child tree again from this control, so code that reads the
    ''' same property many times may hold the result in a local variable instead.
    ''' </summary>
    Public ReadOnly Property EquipmentDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' CType applied to Nothing yields Nothing. So if the search returns Nothing for this
            ' ID, the property returns Nothing instead of throwing. A control found with this ID
            ' but of an unrelated type makes CType throw InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
    
    ''' <summary>
    ''' Title literal of the form. The ID string passed to the search must match the ID given in the
    ''' markup character for character. Renaming one without the other stops this property from
    ''' finding the control.
    ''' </summary>
    Public ReadOnly Property EquipmentDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption literal for the equipment code. Every field below follows this layout: a caption,
    ''' the input, then its validators. Each one is looked up independently by its own ID.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Input for the equipment code. It is a FieldValueTextBox, so the value sits in the control as
    ''' entered text.
    ''' </summary>
    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' The equipment code has five validator properties. Each is a separate recursive search, so
    ''' reading all five costs five walks of the child tree. No property depends on another having
    ''' been read first.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the equipment code. The cast targets the base library's
    ''' TextBoxMaxLengthValidator type, so the markup must declare that class or one derived from
    ''' it.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the equipment code. The return type is the base library's
    ''' FieldValueValidator, so a control of an unrelated validator class with this ID would make
    ''' the cast throw.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the equipment code. RecordControlCustomValidator and
    ''' CustomValidator are separate lookups under separate IDs. Markup can therefore declare both
    ''' for one field, and each property resolves only to its own control.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the equipment code. If the search returns Nothing, for example
    ''' because the markup omits this validator, callers must check before setting members on it, or
    ''' a NullReferenceException follows.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the description field. The description group mirrors the equipment code group
    ''' property for property and differs only in the ID strings searched for.
    ''' </summary>
    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Description input. Read these properties after the child controls have been built. Earlier
    ''' in the control's life cycle the search has nothing to find.
    ''' </summary>
    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the description. It is located fresh on each access, so a
    ''' validator replaced in the tree between two reads is picked up by the second read.
    ''' </summary>
    Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the description text.
    ''' </summary>
    Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the description. The cast is by type, so the markup's declared
    ''' class must be FieldValueValidator or derive from it.
    ''' </summary>
    Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the description, found by its own ID.
    ''' </summary>
    Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the description. It returns Nothing when the search finds
    ''' nothing.
    ''' </summary>
    Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the equipment type. This group differs from the text fields around it in both
    ''' its input type and its set of validators.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Equipment type is chosen from a FieldValueDropDown rather than typed. Unlike its neighbours,
    ''' this group therefore has no max-length validator property.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the equipment type drop-down.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the equipment type.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the equipment type.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the equipment type.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Link beside the type drop-down, typed as FvLlsHyperLink. The cast succeeds only when the
    ''' markup declares that class or one derived from it.
    ''' </summary>
    Public ReadOnly Property EquipmentTypeCodeFvLlsHyperLink() As GalveTor.UI.FvLlsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFvLlsHyperLink"), GalveTor.UI.FvLlsHyperLink)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the warranty start date. This is the first of three date fields on the form, the
    ''' others being the warranty end date and the purchase date.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Warranty start date input. It is a text box, not a date control, so the date is held as
    ''' entered text.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the warranty start date.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the warranty start date text.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the warranty start date.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the warranty start date.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the warranty start date.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Link beside the warranty start date, of type FvDsHyperLink. The same link type appears
    ''' beside the warranty end date and the purchase date. Each is looked up by its own ID, so the
    ''' three never resolve to one another.
    ''' </summary>
    Public ReadOnly Property WarrantyStartDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the warranty end date.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Warranty end date input. Like the start date, it is a text box, so the date is held as text.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the warranty end date.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the warranty end date text.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the warranty end date.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the warranty end date.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the warranty end date.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' FvDsHyperLink beside the warranty end date, found under its own ID.
    ''' </summary>
    Public ReadOnly Property WarrantyEndDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the warranty coverage field.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Warranty coverage input, a text box.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the warranty coverage.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the warranty coverage text.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the warranty coverage.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the warranty coverage.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the warranty coverage.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the model field. The model, model year and model notes groups are separate
    ''' lookups despite their shared prefix.
    ''' </summary>
    Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Model input. The search matches the whole ID "Model", so it does not return ModelYear or
    ''' ModelNotes.
    ''' </summary>
    Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the model.
    ''' </summary>
    Public ReadOnly Property ModelRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the model text.
    ''' </summary>
    Public ReadOnly Property ModelTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the model.
    ''' </summary>
    Public ReadOnly Property ModelFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the model.
    ''' </summary>
    Public ReadOnly Property ModelRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the model.
    ''' </summary>
    Public ReadOnly Property ModelCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the model year.
    ''' </summary>
    Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Model year is entered in a plain text box, so the year is held as text in the input.
    ''' </summary>
    Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the model year.
    ''' </summary>
    Public ReadOnly Property ModelYearRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the model year text.
    ''' </summary>
    Public ReadOnly Property ModelYearTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the model year.
    ''' </summary>
    Public ReadOnly Property ModelYearFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the model year.
    ''' </summary>
    Public ReadOnly Property ModelYearRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the model year.
    ''' </summary>
    Public ReadOnly Property ModelYearCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the serial number.
    ''' </summary>
    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Serial number input, a text box.
    ''' </summary>
    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the serial number.
    ''' </summary>
    Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the serial number text.
    ''' </summary>
    Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the serial number.
    ''' </summary>
    Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the serial number.
    ''' </summary>
    Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the serial number.
    ''' </summary>
    Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the purchase date, the third date field on the form.
    ''' </summary>
    Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Purchase date input. It is a text box, like the warranty dates.
    ''' </summary>
    Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the purchase date.
    ''' </summary>
    Public ReadOnly Property PurchaseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the purchase date text.
    ''' </summary>
    Public ReadOnly Property PurchaseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the purchase date.
    ''' </summary>
    Public ReadOnly Property PurchaseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the purchase date.
    ''' </summary>
    Public ReadOnly Property PurchaseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the purchase date.
    ''' </summary>
    Public ReadOnly Property PurchaseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' FvDsHyperLink beside the purchase date, the last of the three date links.
    ''' </summary>
    Public ReadOnly Property PurchaseDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the vendor.
    ''' </summary>
    Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Vendor is typed into a text box rather than picked from a list.
    ''' </summary>
    Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the vendor.
    ''' </summary>
    Public ReadOnly Property VendorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the vendor text.
    ''' </summary>
    Public ReadOnly Property VendorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the vendor.
    ''' </summary>
    Public ReadOnly Property VendorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the vendor.
    ''' </summary>
    Public ReadOnly Property VendorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the vendor.
    ''' </summary>
    Public ReadOnly Property VendorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the model notes.
    ''' </summary>
    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Model notes input, a text box.
    ''' </summary>
    Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the model notes.
    ''' </summary>
    Public ReadOnly Property ModelNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the model notes text.
    ''' </summary>
    Public ReadOnly Property ModelNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the model notes.
    ''' </summary>
    Public ReadOnly Property ModelNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the model notes.
    ''' </summary>
    Public ReadOnly Property ModelNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the model notes.
    ''' </summary>
    Public ReadOnly Property ModelNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the general notes.
    ''' </summary>
    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' General notes input, a text box.
    ''' </summary>
    Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the general notes.
    ''' </summary>
    Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the general notes text.
    ''' </summary>
    Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the general notes.
    ''' </summary>
    Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the general notes.
    ''' </summary>
    Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the general notes.
    ''' </summary>
    Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Caption for the status field, the last field group on the form.
    ''' </summary>
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
    
    ''' <summary>
    ''' Status is a free-text box here, not a drop-down, so its value is whatever text was entered.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property
    
    ''' <summary>
    ''' Required-field validator for the status.
    ''' </summary>
    Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Max-length validator for the status text.
    ''' </summary>
    Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Field-value validator for the status.
    ''' </summary>
    Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Record-level custom validator for the status.
    ''' </summary>
    Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property
    
    ''' <summary>
    ''' Plain custom validator for the status, the last control lookup in this class.
    ''' </summary>
    Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property
    
#End Region

#Region "Convenience methods to get/set values of fields"

    ''' <summary>
    ''' Returns the record this control is bound to, typed as the equipment record class. The
    ''' readWrite flag is forwarded unchanged to the base class's GetRecordData, and that call alone
    ''' decides which record, if any, comes back.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
        ' The base call returns the general IRecord interface. The result must be narrowed before
        ' equipment-specific members can be used on it.
        Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        ' When the base call yields no record, the method returns Nothing, so every caller of
        ' GetRecord must handle Nothing before using the result.
        If record Is Nothing Then     
            Return Nothing
        End If
        ' If the returned record belongs to another record class, CType throws
        ' InvalidCastException here rather than handing back an object of the wrong type.
        Return CType(record, GalveTor.Business.EquipmentRecord)
    End Function
    
#End Region
    
#Region "Shadow Properties"
    
    ''' <summary>
    ''' Shadows hides the inherited Page property by name only. Code holding this control in a
    ''' variable of this class gets a BasePage. Code holding it as a base type still calls the
    ''' inherited Page and gets the untyped page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' If the hosting page is not a BasePage, CType throws InvalidCastException. Before the
            ' control is added to a page, MyBase.Page is Nothing, so the result is Nothing too.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


#End Region

End Class

#End Region
    
End Namespace
