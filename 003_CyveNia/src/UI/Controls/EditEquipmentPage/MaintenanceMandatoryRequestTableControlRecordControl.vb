' Gives one record row of a table on the equipment edit page typed access to its own child
' controls and to its data record, on top of the inherited BaseApplicationRecordControl behaviour.
' Each accessor property searches this control's subtree for a fixed ID string on every call and
' casts the result to a concrete control type. The class keeps no fields and caches nothing, so
' every value comes from the live control tree or from the base class. GetRecord wraps the
' inherited GetRecordData in a typed cast. Page narrows the inherited page to BasePage. Lookups
' only give useful results once the row's children have been added to the tree.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils
Imports CyveNia.Business


#End Region


Namespace UI.Controls.EditEquipmentPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' PersistChildren(True) makes designers write nested child controls as inner markup. In the
''' ToolboxData template, {0} is replaced by the registered tag prefix when the control is dropped
''' onto a page.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestTableControlRecordControl>")> _
Public Class MaintenanceMandatoryRequestTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The constructor runs before the control joins any page or control tree. Anything hooked
        ''' up from here cannot rely on Page or on the ID lookups below returning child controls.
        ''' </summary>
        Public Sub New()
            ' AddSpecialEventHookUps has an empty body, so construction currently adds no
            ' handlers. Code placed there runs once per instance, on every request that builds
            ' this row.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        '''  Add special event hooks. 
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 3: You may modify the code in this section."

        ''' <summary>
        ''' Get a reference to the button control.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' FindControlRecursively walks down from Me, so the ID must match the markup
                ' exactly, including case as the lookup compares it. If the lookup yields Nothing,
                ' CType passes Nothing through and the caller must check for it. If it finds a
                ' control of another type, CType throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowEditButton"),  _
                            BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' Get a reference to the button control.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                ' This is the same pattern as the edit button, with its own ID. Renaming the
                ' button in the markup without changing this string leaves the property without
                ' its target.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowViewButton"),  _
                            BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' Get a reference to the radio button control.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' The result is cast to TableControlRadioButton rather than a plain radio button.
                ' A control with this ID whose type does not derive from it makes the getter throw
                ' instead of returning Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        '''  Get a reference to the controls. 
        ''' </summary>
        Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The tree is searched again on every access. Code that reads RequestTitle several
                ' times in a loop pays for one recursive search each time, so keep the result in a
                ' local variable.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The five RequestTitle validator accessors follow: required, max length, field value,
        ''' record-control custom and plain custom. Each is located by the field name followed by
        ''' the validator kind.
        ''' </summary>
        Public ReadOnly Property RequestTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The ID string is the field name plus the validator suffix. Renaming the
                ' RequestTitle field in the markup means updating this string and the four sibling
                ' strings together.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is a text-box field, so it has a TextBoxMaxLengthValidator accessor. The two
        ''' drop-down fields below have none.
        ''' </summary>
        Public ReadOnly Property RequestTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleTextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' The cast target is FieldValueValidator. Its exact checks depend on that class and its
        ''' markup settings.
        ''' </summary>
        Public ReadOnly Property RequestTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' RecordControlCustomValidator and CustomValidator are separate types with separate IDs.
        ''' The record-control variant is cast to its own class and is not interchangeable with the
        ''' plain one.
        ''' </summary>
        Public ReadOnly Property RequestTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the RequestTitle validator accessors. Like the rest, it does not
        ''' cache the control between calls.
        ''' </summary>
        Public ReadOnly Property RequestTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' TypeCode is a FieldValueDropDown, not a text box. For example, if the markup declared
        ''' "TypeCode" as a FieldValueTextBox, this getter would throw InvalidCastException on first
        ''' use.
        ''' </summary>
        Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                ' The search starts at this row's control, not at the page, so each row in the
                ' table resolves its own TypeCode instance.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' Drop-down fields get four validator accessors (required, field value, record-control
        ''' custom, custom) instead of the five that text-box fields get.
        ''' </summary>
        Public ReadOnly Property TypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This uses the same lookup pattern as the text-box validators, with the TypeCode prefix.
        ''' </summary>
        Public ReadOnly Property TypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This accessor is cast to the record-control custom validator type for the TypeCode
        ''' field.
        ''' </summary>
        Public ReadOnly Property TypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for TypeCode, found under its own ID.
        ''' </summary>
        Public ReadOnly Property TypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' FvLlsHyperLink is referenced without a namespace qualifier, so it resolves through the
        ''' imported namespaces or the enclosing one. Only TypeCode and LocationCode1, the two
        ''' drop-down fields, have an accessor of this type.
        ''' </summary>
        Public ReadOnly Property TypeCodeFvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFvLlsHyperLink"),  _
                            FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' GroupCode1 is a text-box field with the full set of five validator accessors that
        ''' follows.
        ''' </summary>
        Public ReadOnly Property GroupCode1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for GroupCode1, prefixed with the field name.
        ''' </summary>
        Public ReadOnly Property GroupCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1RequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator accessor that text-box fields have.
        ''' </summary>
        Public ReadOnly Property GroupCode1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1TextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for GroupCode1.
        ''' </summary>
        Public ReadOnly Property GroupCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1FieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for GroupCode1.
        ''' </summary>
        Public ReadOnly Property GroupCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1RecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for GroupCode1 and the last of its five.
        ''' </summary>
        Public ReadOnly Property GroupCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode1CustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' DepartmentCode1 follows the same text-box layout as GroupCode1: one editor plus five
        ''' validator accessors.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for DepartmentCode1.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1RequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for DepartmentCode1.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1TextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for DepartmentCode1.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1FieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for DepartmentCode1.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1RecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for DepartmentCode1.
        ''' </summary>
        Public ReadOnly Property DepartmentCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode1CustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' LocationCode1 is the second drop-down field. Like TypeCode, it has four validators and
        ''' an FvLlsHyperLink accessor.
        ''' </summary>
        Public ReadOnly Property LocationCode1() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for the LocationCode1 drop-down.
        ''' </summary>
        Public ReadOnly Property LocationCode1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1RequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for LocationCode1. There is no max-length accessor
        ''' because the field is not a text box.
        ''' </summary>
        Public ReadOnly Property LocationCode1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1FieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for LocationCode1.
        ''' </summary>
        Public ReadOnly Property LocationCode1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1RecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for LocationCode1.
        ''' </summary>
        Public ReadOnly Property LocationCode1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1CustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The ID here is "LocationCode1FvLlsHyperLink", matching the TypeCode pattern of field
        ''' name plus the type name.
        ''' </summary>
        Public ReadOnly Property LocationCode1FvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode1FvLlsHyperLink"),  _
                            FvLlsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' RequestDate is a FieldValueTextBox, so the value is held as text in the control. It is
        ''' the only field with an FvDsHyperLink accessor.
        ''' </summary>
        Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for RequestDate.
        ''' </summary>
        Public ReadOnly Property RequestDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' A max-length validator also applies to the date text box, since it is cast like the
        ''' other text boxes.
        ''' </summary>
        Public ReadOnly Property RequestDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateTextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for RequestDate.
        ''' </summary>
        Public ReadOnly Property RequestDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for RequestDate.
        ''' </summary>
        Public ReadOnly Property RequestDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for RequestDate.
        ''' </summary>
        Public ReadOnly Property RequestDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The result is cast to FvDsHyperLink, a different type from the FvLlsHyperLink used by
        ''' the drop-down fields. Swapping the two in the markup would make this getter throw.
        ''' </summary>
        Public ReadOnly Property RequestDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateFvDsHyperLink"),  _
                            FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' RequestBy is a text-box field with the standard five validator accessors.
        ''' </summary>
        Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for RequestBy.
        ''' </summary>
        Public ReadOnly Property RequestByRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for RequestBy.
        ''' </summary>
        Public ReadOnly Property RequestByTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByTextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for RequestBy.
        ''' </summary>
        Public ReadOnly Property RequestByFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for RequestBy.
        ''' </summary>
        Public ReadOnly Property RequestByRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for RequestBy.
        ''' </summary>
        Public ReadOnly Property RequestByCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Priority is exposed as a FieldValueTextBox, not a drop-down, so it gets the text-box
        ''' validator set including max length.
        ''' </summary>
        Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for Priority.
        ''' </summary>
        Public ReadOnly Property PriorityRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Priority.
        ''' </summary>
        Public ReadOnly Property PriorityTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityTextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Priority.
        ''' </summary>
        Public ReadOnly Property PriorityFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Priority.
        ''' </summary>
        Public ReadOnly Property PriorityRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for Priority.
        ''' </summary>
        Public ReadOnly Property PriorityCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' RequestDetail is another FieldValueTextBox with the same five-validator layout.
        ''' </summary>
        Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for RequestDetail.
        ''' </summary>
        Public ReadOnly Property RequestDetailRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for RequestDetail.
        ''' </summary>
        Public ReadOnly Property RequestDetailTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailTextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for RequestDetail.
        ''' </summary>
        Public ReadOnly Property RequestDetailFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailFieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for RequestDetail.
        ''' </summary>
        Public ReadOnly Property RequestDetailRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailRecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for RequestDetail.
        ''' </summary>
        Public ReadOnly Property RequestDetailCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Status1 is the last field, also a text box, and its accessors end the lookup properties.
        ''' </summary>
        Public ReadOnly Property Status1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' This is the required-field validator for Status1.
        ''' </summary>
        Public ReadOnly Property Status1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1RequiredFieldValidator"),  _
                            BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the max-length validator for Status1.
        ''' </summary>
        Public ReadOnly Property Status1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1TextBoxMaxLengthValidator"),  _
                            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the field-value validator for Status1.
        ''' </summary>
        Public ReadOnly Property Status1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1FieldValueValidator"),  _
                            BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the record-control custom validator for Status1.
        ''' </summary>
        Public ReadOnly Property Status1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1RecordControlCustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain custom validator for Status1, the final ID-based lookup in the class.
        ''' </summary>
        Public ReadOnly Property Status1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1CustomValidator"),  _
                            BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Returns the row's data as a MaintenanceMandatoryRequestRecord. The readWrite flag is
        ''' passed unchanged to the inherited GetRecordData, which decides what it returns.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord

            ' The base class supplies the record as a BaseClasses.IRecord. This method only
            ' narrows its type and adds no loading logic of its own.
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)

            ' With no record, for example when GetRecordData(False) yields Nothing, GetRecord
            ' returns Nothing. Callers must test for it before reading fields.
            If record Is Nothing Then
                Return Nothing
            End If

            ' CType throws InvalidCastException if the base returns an IRecord of any other
            ' concrete type. A record is never converted between types here.
            Return CType(record, CyveNia.Business.MaintenanceMandatoryRequestRecord)
        End Function 'GetRecord

        'Get a reference to the current web page
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows hides the inherited Page only for callers that hold this class's type. A
                ' caller using a base-class reference still gets the base property. The cast
                ' throws if the hosting page is not a BasePage, and MyBase.Page is Nothing until
                ' the control is placed on a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property 'Page
#End Region
End Class

End Namespace
