Option Strict On

#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports CyveNia.UI
Imports CyveNia.Business


#End Region


Namespace UI.Controls.AddEquipmentPage

    ''' <summary>
    ''' The designer and toolbox attributes affect only design-time tooling; nothing in this file
    ''' reads them at run time. In ToolboxData, {0} is replaced by the tag prefix registered for
    ''' this control when it is dropped onto a page. PersistChildren(True) keeps nested markup as
    ''' child controls, which is what places the form's fields inside this control's tree where the
    ''' accessors below search for them.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:EquipmentRecordControl runat=server></{0}:EquipmentRecordControl>"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class EquipmentRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor runs before the control has a parent, so MyBase.Page, and with it the
        ''' Page property below, is Nothing at this point.
        ''' </summary>
        Public Sub New()
            ' Calling the hook-up here puts any handlers it adds in place before the first
            ' lifecycle event is raised, so none can be missed.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public but not Overridable, so the call in the constructor always reaches this body.
        ''' Handlers wired here must not use Page, which is still Nothing while the constructor
        ''' runs.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Every accessor in this class follows one pattern: it searches this control's subtree by
        ''' ID on each access and casts the result. Nothing is cached. Code that uses the same field
        ''' several times in one routine should hold it in a local variable rather than repeat the
        ''' search.
        ''' </summary>
        Public ReadOnly Property EquipmentDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The ID string must match the ID the control has in the .ascx markup exactly, and
                ' renaming either side alone breaks the lookup. If the lookup yields Nothing,
                ' CType passes Nothing through. If it finds a control with this ID but of another
                ' type, CType throws InvalidCastException. Option Strict On is what requires the
                ' explicit CType on every accessor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' The dialog heading stands apart from the per-field groups below, so its ID is not formed
        ''' from a field name plus a suffix, and renaming it in markup and here affects no field
        ''' group.
        ''' </summary>
        Public ReadOnly Property EquipmentDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The cast targets the BaseClasses Literal. A System.Web.UI.WebControls.Literal
                ' given this ID in the markup is a different type and makes the cast throw.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each field of the record has the same set of accessors, in this order: caption literal,
        ''' input control, then the required, max-length, field-value, record-control custom and
        ''' custom validators. A new field should add the same set, with markup IDs formed from the
        ''' field name plus the same suffixes.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' This caption opens the EquipmentCode group, whose IDs run "EquipmentCodeLabel",
                ' "EquipmentCode", "EquipmentCodeRequiredFieldValidator" and so on through
                ' "EquipmentCodeCustomValidator". EquipmentTableControl casts the same ID
                ' "EquipmentCodeLabel" to FieldSortControl. Each class searches from its own
                ' instance, so the two can coexist, but a line copied from one class to the other
                ' needs its cast changed.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Like every input here except CustomerCode, this is a FieldValueTextBox, which is why it
        ''' has a TextBoxMaxLengthValidator accessor.
        ''' </summary>
        Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The input is the one member of its group whose ID is the bare field name. The
                ' caption and the five validators add suffixes to that name, so renaming the field
                ' means renaming all seven IDs, here and in the markup, together.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Each validator of a field is looked up separately. Removing one from the markup affects
        ''' only its own accessor, not the input control or the other validators.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Third member of the group. When the markup leaves this validator out, the result
                ' is Nothing, so code that sets its properties has to test for that first.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fetching this validator does not fetch the text box it belongs to. A routine that needs
        ''' both makes two separate searches, one per accessor.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fifth member. Its ID is "EquipmentCode" followed by "FieldValueValidator", the same
        ''' joining every group uses for this validator.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are separate types with separate ID
        ''' suffixes. This cast accepts a RecordControlCustomValidator or a type derived from it.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Seventh and last member of the EquipmentCode group. The Description group begins with
        ''' the next accessor.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' EquipmentTableControl also types "DescriptionLabel" as a Literal and gives its sortable
        ''' header the separate ID "DescriptionLabel1", so the two classes agree on this ID's type.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' "Description" is the leading text of the six other IDs in this group. The lookup
        ''' compares whole IDs, so the caption and validators are not returned here.
        ''' </summary>
        Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The ID is built as "Description" + "RequiredFieldValidator". A field added later gets
        ''' its required-field ID by the same joining.
        ''' </summary>
        Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' The search starts at this record control, so "DescriptionTextBoxMaxLengthValidator" has
        ''' to sit in markup nested inside it. A control with that ID elsewhere on the page is
        ''' outside the search.
        ''' </summary>
        Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fifth member of the Description group. A Nothing result here says nothing about whether
        ''' the other Description controls exist, because each is found by its own search.
        ''' </summary>
        Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Sixth member. Its suffix, RecordControlCustomValidator, differs from the CustomValidator
        ''' suffix of the seventh member, so both validators can sit under one record control
        ''' without an ID clash.
        ''' </summary>
        Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Last of the Description group. The EquipmentTypeCode group follows.
        ''' </summary>
        Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' EquipmentTableControl has a Literal under this same ID and puts its FieldSortControl
        ''' under "EquipmentTypeCodeLabel1". Here the caption uses the unnumbered ID.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' A FieldValueTextBox, so this group includes a TextBoxMaxLengthValidator, found two
        ''' accessors below, right after the required-field validator.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' "EquipmentTypeCode" + "RequiredFieldValidator". A single wrong character in this string
        ''' gives a lookup that finds nothing, and the accessor then returns Nothing without any
        ''' other sign.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fourth member of the EquipmentTypeCode group. It is typed to the BaseClasses
        ''' TextBoxMaxLengthValidator, and a control of another type under this ID makes the cast
        ''' throw.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fifth member. It is resolved by its own search, separate from the input two accessors
        ''' above.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Sixth member of the EquipmentTypeCode group, cast to RecordControlCustomValidator.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the EquipmentTypeCode group. The ResourceGroupCode group starts next.
        ''' </summary>
        Public ReadOnly Property EquipmentTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption is a Literal here, while EquipmentTableControl casts the same ID
        ''' "ResourceGroupCodeLabel" to FieldSortControl.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Input of the ResourceGroupCode group, looked up by the bare field name.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator, third of seven in this group.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length validator of ResourceGroupCode, paired with the text box two accessors above.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator. Its ID is the field name followed by "FieldValueValidator".
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Sixth member. It is cast to RecordControlCustomValidator, not to the CustomValidator
        ''' type of the next accessor.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Closes the ResourceGroupCode group. The GroupCode group begins next.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The IDs of this group begin with "GroupCode", which is also the tail of
        ''' "ResourceGroupCode". Because IDs are compared whole, this lookup does not return
        ''' "ResourceGroupCodeLabel". EquipmentTableControl casts this same ID to FieldSortControl.
        ''' </summary>
        Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The ID "GroupCode" is also the last part of "ResourceGroupCode". A lookup by the whole
        ''' ID keeps the two inputs apart.
        ''' </summary>
        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator of GroupCode. Its full ID differs from the ResourceGroupCode
        ''' one only by the missing "Resource" prefix, so a copy-and-paste edit between the two
        ''' groups has to change that prefix.
        ''' </summary>
        Public ReadOnly Property GroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length validator, fourth member of the GroupCode group.
        ''' </summary>
        Public ReadOnly Property GroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator, fifth member of the GroupCode group.
        ''' </summary>
        Public ReadOnly Property GroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-control custom validator, sixth member of the GroupCode group.
        ''' </summary>
        Public ReadOnly Property GroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Custom validator, last member of the GroupCode group. Status comes next.
        ''' </summary>
        Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The caption for Status is a Literal here and a FieldSortControl under the same ID in
        ''' EquipmentTableControl.
        ''' </summary>
        Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The shortest field ID in the form. "Status" leads the six other IDs of this group, and
        ''' only an exact whole-ID match returns this text box.
        ''' </summary>
        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' "Status" + "RequiredFieldValidator", third member.
        ''' </summary>
        Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Status is a FieldValueTextBox, so its group keeps the max-length validator that the
        ''' CustomerCode group does without.
        ''' </summary>
        Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Fifth member of the Status group, typed FieldValueValidator.
        ''' </summary>
        Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Sixth member of the Status group.
        ''' </summary>
        Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the Status group. The CustomerCode group that follows has a different
        ''' member list.
        ''' </summary>
        Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' First of the seven CustomerCode members: caption, drop-down, required, field-value,
        ''' record-control custom and custom validators, then the FvLlsHyperLink.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' CustomerCode is the only drop-down in the form. Unlike the text-box fields, it has no
        ''' TextBoxMaxLengthValidator accessor, so code that treats all fields alike must not expect
        ''' one here.
        ''' </summary>
        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The cast is to FieldValueDropDown, so a FieldValueTextBox under this ID would
                ' throw here. Switching the field's input type means changing this return type and
                ' cast together with the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator of CustomerCode, the third member, as in the text-box groups.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This field-value validator comes straight after the required-field one, since the group
        ''' has no max-length validator between them. It is fourth here, against fifth in the
        ''' text-box groups.
        ''' </summary>
        Public ReadOnly Property CustomerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-control custom validator of CustomerCode, fifth member of this group.
        ''' </summary>
        Public ReadOnly Property CustomerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Custom validator of CustomerCode, sixth member. The FvLlsHyperLink after it closes the
        ''' group.
        ''' </summary>
        Public ReadOnly Property CustomerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the only FvLlsHyperLink in the form, and it follows the validators of its field.
        ''' Its ID follows the same field-name-plus-suffix rule as the others.
        ''' </summary>
        Public ReadOnly Property CustomerCodeFvLlsHyperLink() As FvLlsHyperLink
            Get
                ' The type name FvLlsHyperLink is unqualified, so it is resolved through this
                ' file's Imports and namespace rather than written out in full like the
                ' BaseClasses types above.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The ID strings for this field are spelled "ManufaturerCode…" to match the markup as it
        ''' stands. Changing the spelling here alone would make every lookup for this field miss, so
        ''' the markup IDs and these strings must change together.
        ''' </summary>
        Public ReadOnly Property ManufaturerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of the ManufaturerCode group. EquipmentTableControl uses the same ID,
                ' with the same spelling, for a FieldSortControl, so a rename has to cover both
                ' classes' strings and their markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of the ManufaturerCode group. The bare ID must match the markup character
                ' for character, as the summary above explains.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator. Its ID carries the same "ManufaturerCode" prefix as
                ' the rest of the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of ManufaturerCode, fourth member.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of ManufaturerCode, fifth member.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of ManufaturerCode, sixth member.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator, last of the ManufaturerCode group. DepartmentCode follows.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Literal here, FieldSortControl under the same ID in EquipmentTableControl.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Input of the DepartmentCode group, a FieldValueTextBox.
        ''' </summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator, third member of the DepartmentCode group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length validator, fourth member of the DepartmentCode group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator, fifth member of the DepartmentCode group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-control custom validator, sixth member of the DepartmentCode group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Custom validator, seventh and last member of the DepartmentCode group.
        ''' </summary>
        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption of the LocationCode group. EquipmentTableControl casts this ID to
        ''' FieldSortControl instead of Literal.
        ''' </summary>
        Public ReadOnly Property LocationCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Input for LocationCode, matched by its bare field name.
        ''' </summary>
        Public ReadOnly Property LocationCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator of LocationCode.
        ''' </summary>
        Public ReadOnly Property LocationCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length validator of LocationCode, which exists because the input is a text box.
        ''' </summary>
        Public ReadOnly Property LocationCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator of LocationCode.
        ''' </summary>
        Public ReadOnly Property LocationCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-control custom validator of LocationCode.
        ''' </summary>
        Public ReadOnly Property LocationCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Custom validator of LocationCode, closing the group.
        ''' </summary>
        Public ReadOnly Property LocationCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Caption of the WorkCenterCode group. It is a FieldSortControl under the same ID in
        ''' EquipmentTableControl.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Input of the WorkCenterCode group.
        ''' </summary>
        Public ReadOnly Property WorkCenterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Required-field validator of WorkCenterCode.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' Max-length validator of WorkCenterCode.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' Field-value validator of WorkCenterCode.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' Record-control custom validator of WorkCenterCode.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Custom validator of WorkCenterCode. The three-member-longer date groups start after it.
        ''' </summary>
        Public ReadOnly Property WorkCenterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The first of the date groups, which have eight members each: the usual seven plus a
        ''' trailing FvDsHyperLink. EquipmentTableControl casts this ID to FieldSortControl.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' WarrantyStartDate, WarrantyEndDate and PurchaseDate are FieldValueTextBox inputs like
        ''' the others, so their values arrive as text. Each of the three also has a FvDsHyperLink
        ''' accessor after its validators.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The value is read as text from this text box. Anything that needs a date has to
                ' convert it, and the conversion is not done in this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of WarrantyStartDate, third of eight.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of WarrantyStartDate, fourth of eight. It is present
                ' because the date is entered in a text box.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of WarrantyStartDate, fifth of eight.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of WarrantyStartDate, sixth of eight.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of WarrantyStartDate, seventh of eight. The FvDsHyperLink is
                ' the eighth.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The cast here is to FvDsHyperLink rather than to a BaseClasses type. A control with this
        ''' ID of another type makes CType throw.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Caption of the WarrantyEndDate group, the second eight-member date group. It is a
        ''' FieldSortControl under the same ID in EquipmentTableControl.
        ''' </summary>
        Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of WarrantyEndDate, a text box like WarrantyStartDate. No code in this
                ' class compares the two dates.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of WarrantyEndDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of WarrantyEndDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of WarrantyEndDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of WarrantyEndDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of WarrantyEndDate, seventh member.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Eighth member of the WarrantyEndDate group, with the same FvDsHyperLink cast as
        ''' WarrantyStartDateFvDsHyperLink. The ID is the field name + "FvDsHyperLink".
        ''' </summary>
        Public ReadOnly Property WarrantyEndDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' Caption of WarrantyCost. A FieldSortControl has the same ID in EquipmentTableControl.
        ''' This group returns to seven members, with no hyperlink.
        ''' </summary>
        Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' WarrantyCost is entered as text in a FieldValueTextBox, so any numeric reading
                ' of it happens outside this class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of WarrantyCost.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of WarrantyCost.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of WarrantyCost.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of WarrantyCost.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of WarrantyCost, closing the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' EquipmentTableControl also types "WarrantyCoverageLabel" as a Literal, so this ID has
        ''' the same type in both classes.
        ''' </summary>
        Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of WarrantyCoverage, a FieldValueTextBox.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of WarrantyCoverage.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of WarrantyCoverage.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of WarrantyCoverage.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of WarrantyCoverage.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of WarrantyCoverage. The Model group follows.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' "Model" also leads the IDs of the ModelYear and ModelNotes groups below. The whole-ID
        ''' match keeps "ModelLabel" apart from "ModelYearLabel" and "ModelNotesLabel". In
        ''' EquipmentTableControl this ID is a FieldSortControl.
        ''' </summary>
        Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The bare ID "Model" is the shortest prefix shared with ModelYear and ModelNotes.
                ' Renaming it in markup alone leaves this accessor returning Nothing while those
                ' groups keep working.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ModelRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of Model.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of Model.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of Model.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of Model.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of Model, last in its group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of ModelYear. EquipmentTableControl casts this ID to FieldSortControl.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' ModelYear is entered in a text box, so its value arrives as a string.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ModelYearRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of ModelYear.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of ModelYear.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of ModelYear.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of ModelYear.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelYearCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of ModelYear, closing the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of SerialNo, a FieldSortControl under the same ID in
                ' EquipmentTableControl.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of the SerialNo group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of SerialNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of SerialNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of SerialNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of SerialNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of SerialNo. The third date group, PurchaseDate, follows.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of PurchaseDate, the third eight-member date group. It is a
                ' FieldSortControl under the same ID in EquipmentTableControl.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of PurchaseDate, a text box like the two warranty dates.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of PurchaseDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of PurchaseDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of PurchaseDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of PurchaseDate.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of PurchaseDate, seventh of eight.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' Eighth member of PurchaseDate. It is the last FvDsHyperLink in the form, and the
                ' remaining groups have seven members.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of PurchaseAmount. EquipmentTableControl casts this ID to
                ' FieldSortControl.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' PurchaseAmount is entered as text, the same as WarrantyCost.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of PurchaseAmount.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of PurchaseAmount.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of PurchaseAmount.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of PurchaseAmount.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of PurchaseAmount, closing the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Caption of Vendor, a FieldSortControl under the same ID in
                ' EquipmentTableControl.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of the Vendor group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property VendorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of Vendor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property VendorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of Vendor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property VendorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of Vendor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property VendorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of Vendor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property VendorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of Vendor. The two notes groups follow.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' "ModelNotesLabel" is a Literal in EquipmentTableControl too. This is the third
                ' group whose IDs start with "Model", and the whole-ID match tells them apart.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of ModelNotes, a single FieldValueTextBox.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ModelNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of ModelNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of ModelNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of ModelNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of ModelNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ModelNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of ModelNotes, closing the group.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The caption of the last field group. Like ModelNotesLabel, it is a Literal in
                ' EquipmentTableControl as well as here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Input of GeneralNotes, the last field in the form. A field added after it would
                ' follow with the same seven-accessor pattern.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' Required-field validator of GeneralNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Max-length validator of GeneralNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator of GeneralNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' Record-control custom validator of GeneralNotes.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Custom validator of GeneralNotes. It is the last control accessor before
                ' GetRecord and Page.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Wrapper function for the strongly typed record class.
        '''</summary>
        '''<remarks>
        '''The returned object is of type GalveTor.Business.EquipmentRecord, or Nothing if there is no record.
        '''</remarks>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
            ' Shadows hides the base GetRecord by name. A call made through a reference typed as
            ' the base class reaches the base member, not this one. Only references typed as
            ' EquipmentRecordControl get the EquipmentRecord result. readWrite is passed to
            ' GetRecordData unchanged.
            Dim c As BaseClasses.IRecord = GetRecordData(readWrite)
            ' When there is no record, the caller gets Nothing instead of an exception, so callers
            ' must test the result before using it.
            If c Is Nothing Then
                ' The early return yields the same Nothing that CType would pass through, but it
                ' makes the no-record path explicit and keeps the cast below only for a
                ' non-Nothing record.
                Return Nothing
            End If
            ' A record that is not an EquipmentRecord makes CType throw InvalidCastException
            ' rather than return Nothing.
            Return CType(c, GalveTor.Business.EquipmentRecord)
        End Function

        '''<summary>
        '''Wrapper property for the strongly typed Page class.
        '''</summary>
        '''<remarks>
        '''The property returns the Page containing this control as a BaseClasses.Web.UI.BasePage.
        '''</remarks>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' MyBase.Page is Nothing until the control is added to a page, so this property
                ' returns Nothing until then, including during the constructor. A hosting page not
                ' derived from BasePage makes CType throw InvalidCastException. As with GetRecord,
                ' Shadows means code holding this control through a base-typed reference reaches
                ' the base class's Page member, not this typed one.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
