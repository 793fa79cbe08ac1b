' Gives typed access to the child controls of a record form for a
' RecruitingCurrentOpeningsDetailRecord, and returns that record from the form through the base
' class. Every control property searches this control's subtree by a fixed string ID on each read
' and casts the result to a fixed type. Nothing is cached, so the markup IDs and control types
' must match these strings and types exactly. There are six fields: ID1, JobCode, Reference,
' RecruiterCode, DepartmentCode and JobDescription. Each has a Literal label, a FieldValueTextBox
' and five validators, all found by IDs built from the field's name. GetRecord and Page only
' narrow the types of values the base class already supplies.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils

Imports ZenvoVo.Business

#End Region


Namespace UI.Controls.AddRecruitingCurrentOpeningsDetailPage

''' <summary>
''' The Designer attribute selects the ASP.NET read-write designer. ToolboxData supplies the tag
''' emitted when the control is dropped from the toolbox, with {0} replaced by the registered tag
''' prefix. PersistChildren(True) keeps child controls as nested markup, which is where the controls
''' looked up below are declared.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsDetailRecordControl runat=server></{0}:RecruitingCurrentOpeningsDetailRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class RecruitingCurrentOpeningsDetailRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Running AddSpecialEventHookUps from the constructor attaches anything it wires as soon as
    ''' the instance exists. That is before the control is added to a page, so wiring placed there
    ''' must not read Page, which is Nothing at that point.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' It is public and is already run by the constructor, so calling it again later would repeat
    ''' any wiring it contains.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"


#End Region

    ''' <summary>
    ''' Like every control property here, the getter walks this control's subtree for the ID on each
    ''' read and keeps no reference. CType narrows the result to Image: a control with that ID but
    ''' another type raises InvalidCastException, while a Nothing result comes back as Nothing.
    ''' </summary>
    Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The markup control with ID RecruitingCurrentOpeningsDetailDialogTitle must be a Literal, or
    ''' this getter throws on the cast.
    ''' </summary>
    Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The label for the ID1 field has the ID IDLabel, not ID1Label. For this one field, the
    ''' label's name cannot be formed by appending Label to the field property's name.
    ''' </summary>
    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The FieldValueTextBox is found by the field's bare name, and its five validators by that
    ''' name plus a suffix. Renaming the field in markup therefore means changing six strings here,
    ''' plus the label's.
    ''' </summary>
    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Each read of this property reruns the recursive search. Code that touches several validators
    ''' repeatedly pays one subtree walk per read, so hold the result in a local when it is reused.
    ''' </summary>
    Public ReadOnly Property ID1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' The validator is looked up, not created, so whatever limit it applies comes from its
    ''' settings in markup, not from this class.
    ''' </summary>
    Public ReadOnly Property ID1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ID1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator and CustomValidator are separate types. The IDs
    ''' ID1RecordControlCustomValidator and ID1CustomValidator must each name a control of the
    ''' matching type for these two casts to succeed.
    ''' </summary>
    Public ReadOnly Property ID1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ID1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' JobCode repeats the ID1 layout: a Literal named JobCodeLabel, the FieldValueTextBox JobCode,
    ''' and five validators whose IDs start with JobCode.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Reference follows the same layout, with its label at ReferenceLabel and the same five
    ''' validator suffixes.
    ''' </summary>
    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCode uses the same suffix scheme, so a missing or retyped validator in markup shows
    ''' up only when one of these getters is read.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' DepartmentCode keeps the pattern; its six field-related IDs plus the label are the strings
    ''' to change together if the field is renamed.
    ''' </summary>
    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' JobDescription is the last field group and follows the same lookup and cast rules as the
    ''' five before it.
    ''' </summary>
    Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    '''<summary>
    '''GetRecord returns a RecruitingCurrentOpeningsDetailRecord object populated with the data
    '''from the form.
    '''</summary>
    Public Function [GetRecord](ByVal readWrite As Boolean) As RecruitingCurrentOpeningsDetailRecord

        ' The readWrite flag is passed unchanged to the base GetRecordData, and the result is only
        ' narrowed. A record of another type makes CType throw InvalidCastException, and Nothing
        ' is returned as Nothing. No control property above is read here, so how the record is
        ' filled is decided by the base class.
        Return CType(Me.GetRecordData(readWrite), RecruitingCurrentOpeningsDetailRecord)

    End Function

    ''' <summary>
    ''' Overloads with the same signature hides the base Page rather than overriding it. Only calls
    ''' made through a reference of this class get the BasePage type; code holding a base-typed
    ''' reference still reaches the base property.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' MyBase.Page is Nothing until the control is added to a page, and that Nothing passes
            ' through the cast. A hosting page that is not a BasePage makes the cast throw
            ' InvalidCastException.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
