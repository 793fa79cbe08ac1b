#Region "Imports statements"
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports BaseClasses
Imports BaseClasses.Utils
Imports CyveNia.Business
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports CyveNia.UI
#End Region


Namespace UI.Controls.AddCustomerPage

    ''' <summary>
    ''' Class that encapsulates the user interface for editing, inserting and deleting
    ''' records in or from the Equipment table.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:EquipmentTableControlRecordControl runat=server></{0}:EquipmentTableControlRecordControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class EquipmentTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Construction"

        ''' <summary>
        ''' The constructor runs before the control is added to a page. Page is still Nothing here,
        ''' and children declared in markup are not yet attached, so none of the properties below
        ''' can be relied on at this point.
        ''' </summary>
        Public Sub New()
            ' A new instance is built on every request, postbacks included. Any hook-up made in
            ' AddSpecialEventHookUps is therefore made again for each request rather than carried
            ' over from an earlier one.
            AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 2: Control events"
        ''' <summary>
        ''' Creates special event hook-ups.
        ''' It is called by the constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 3: Control properties"

        '''<summary>
        ''' This control allows us to select the kind of operation
        ''' (e.g. insert, delete, edit, duplicate) we want to do with the given record.
        '''</summary>
        Public ReadOnly Property EquipmentRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' This string must equal the ID the radio button has in markup; it is the only
                ' link between the two. Renaming one side without the other breaks the lookup. A
                ' found control of another type makes CType throw InvalidCastException, and a
                ' lookup that yields Nothing makes this property return Nothing.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        '''<summary>
        '''  This is a convenience method that allows casting of Me.Record to an object of type EquipmentRecord
        '''  It will return Nothing if the record is Nothing.
        '''</summary>
        Public Shadows Function GetRecord(readWrite As Boolean) As GalveTor.Business.EquipmentRecord
            ' DirectCast does no conversion, so the record held by the base class must be an
            ' EquipmentRecord or a type derived from it, or this line throws InvalidCastException.
            ' A Nothing record passes through as Nothing. The function is declared Shadows, so a
            ' caller holding this control through a BaseApplicationRecordControl reference reaches
            ' the base GetRecord, not this one. The readWrite flag is passed on unchanged.
            Return DirectCast(Me.GetRecordData(readWrite), GalveTor.Business.EquipmentRecord)
        End Function

        '''<summary>
        ''' Returns the rendering of the Equipment's EquipmentCode field.
        '''</summary>
        Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' This accessor, like every one below, runs the search again on each read and
                ' keeps no reference. Code that touches the box several times in one pass can hold
                ' it in a local. The search is given Me as its root, not the page. Each field's
                ' validator IDs are the field ID plus a fixed suffix, so renaming EquipmentCode in
                ' markup means changing six strings here.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate EquipmentCode.
        '''</summary>
        Public ReadOnly Property EquipmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The five validator lookups for a field are independent of one another. If markup
                ' lacks one of them and the lookup yields Nothing, only that property returns
                ' Nothing. Callers that set properties on a validator should check for Nothing
                ' first.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate EquipmentCode.
        '''</summary>
        Public ReadOnly Property EquipmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' The ID is the field ID followed by "TextBoxMaxLengthValidator". The found
                ' control must be a TextBoxMaxLengthValidator, or CType throws.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate EquipmentCode.
        '''</summary>
        Public ReadOnly Property EquipmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Reads return the same control object each time the lookup finds it. A change
                ' made through one read, such as enabling or disabling, is seen by later reads in
                ' the same request.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate EquipmentCode.
        '''</summary>
        Public ReadOnly Property EquipmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                ' RecordControlCustomValidator and CustomValidator are separate types with
                ' separate IDs. Pointing this ID at a plain CustomValidator in markup makes the
                ' cast fail at run time, not at compile time.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate EquipmentCode.
        '''</summary>
        Public ReadOnly Property EquipmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' The ID ends in "CustomValidator" alone. It must not be confused with the
                ' "RecordControlCustomValidator" ID above, which shares that ending.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's Description field.
        '''</summary>
        Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Six IDs are tied to this field: "Description" plus its five validator suffixes.
                ' All of them must change together if the field is renamed in markup.
                Return CType(MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate Description.
        '''</summary>
        Public ReadOnly Property DescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate Description.
        '''</summary>
        Public ReadOnly Property DescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate Description.
        '''</summary>
        Public ReadOnly Property DescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate Description.
        '''</summary>
        Public ReadOnly Property DescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate Description.
        '''</summary>
        Public ReadOnly Property DescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's EquipmentTypeCode field.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The same six-ID rule applies to EquipmentTypeCode. A mismatch in any one of them
                ' affects only that property.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate EquipmentTypeCode.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate EquipmentTypeCode.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate EquipmentTypeCode.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate EquipmentTypeCode.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate EquipmentTypeCode.
        '''</summary>
        Public ReadOnly Property EquipmentTypeCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's ResourceGroupCode field.
        '''</summary>
        Public ReadOnly Property ResourceGroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' ResourceGroupCode and GroupCode are separate IDs. A lookup for "GroupCode" is an
                ' exact string, so it does not match "ResourceGroupCode".
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate ResourceGroupCode.
        '''</summary>
        Public ReadOnly Property ResourceGroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate ResourceGroupCode.
        '''</summary>
        Public ReadOnly Property ResourceGroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate ResourceGroupCode.
        '''</summary>
        Public ReadOnly Property ResourceGroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate ResourceGroupCode.
        '''</summary>
        Public ReadOnly Property ResourceGroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate ResourceGroupCode.
        '''</summary>
        Public ReadOnly Property ResourceGroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's GroupCode field.
        '''</summary>
        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The field ID and its five validator IDs must all begin with "GroupCode" exactly.
                ' Validator IDs such as "ResourceGroupCodeRequiredFieldValidator" belong to the
                ' other field.
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate GroupCode.
        '''</summary>
        Public ReadOnly Property GroupCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate GroupCode.
        '''</summary>
        Public ReadOnly Property GroupCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate GroupCode.
        '''</summary>
        Public ReadOnly Property GroupCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate GroupCode.
        '''</summary>
        Public ReadOnly Property GroupCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate GroupCode.
        '''</summary>
        Public ReadOnly Property GroupCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's Status field.
        '''</summary>
        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Status is a text box here, so the control itself offers no fixed list of
                ' choices. Whatever checking applies comes from the validators that follow.
                Return CType(MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate Status.
        '''</summary>
        Public ReadOnly Property StatusRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StatusRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate Status.
        '''</summary>
        Public ReadOnly Property StatusTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StatusTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate Status.
        '''</summary>
        Public ReadOnly Property StatusFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StatusFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate Status.
        '''</summary>
        Public ReadOnly Property StatusRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StatusRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate Status.
        '''</summary>
        Public ReadOnly Property StatusCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "StatusCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's ManufaturerCode field.
        '''</summary>
        Public ReadOnly Property ManufaturerCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The ID is spelled "ManufaturerCode" and must match markup exactly, including in
                ' all five validator IDs below. Correcting the spelling on one side only makes
                ' every lookup for this field fail.
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate ManufaturerCode.
        '''</summary>
        Public ReadOnly Property ManufaturerCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate ManufaturerCode.
        '''</summary>
        Public ReadOnly Property ManufaturerCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate ManufaturerCode.
        '''</summary>
        Public ReadOnly Property ManufaturerCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate ManufaturerCode.
        '''</summary>
        Public ReadOnly Property ManufaturerCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate ManufaturerCode.
        '''</summary>
        Public ReadOnly Property ManufaturerCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ManufaturerCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's DepartmentCode field.
        '''</summary>
        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The six strings for DepartmentCode follow the same pattern: field ID plus
                ' "RequiredFieldValidator", "TextBoxMaxLengthValidator", "FieldValueValidator",
                ' "RecordControlCustomValidator" and "CustomValidator".
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate DepartmentCode.
        '''</summary>
        Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate DepartmentCode.
        '''</summary>
        Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate DepartmentCode.
        '''</summary>
        Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate DepartmentCode.
        '''</summary>
        Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate DepartmentCode.
        '''</summary>
        Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's LocationCode field.
        '''</summary>
        Public ReadOnly Property LocationCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' LocationCode is looked up by its exact ID. A control with this ID that is not a
                ' FieldValueTextBox makes CType throw InvalidCastException on every read.
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate LocationCode.
        '''</summary>
        Public ReadOnly Property LocationCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate LocationCode.
        '''</summary>
        Public ReadOnly Property LocationCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate LocationCode.
        '''</summary>
        Public ReadOnly Property LocationCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate LocationCode.
        '''</summary>
        Public ReadOnly Property LocationCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate LocationCode.
        '''</summary>
        Public ReadOnly Property LocationCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's WorkCenterCode field.
        '''</summary>
        Public ReadOnly Property WorkCenterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' WorkCenterCode has the usual six IDs and no extra lookup.
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate WorkCenterCode.
        '''</summary>
        Public ReadOnly Property WorkCenterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate WorkCenterCode.
        '''</summary>
        Public ReadOnly Property WorkCenterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate WorkCenterCode.
        '''</summary>
        Public ReadOnly Property WorkCenterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate WorkCenterCode.
        '''</summary>
        Public ReadOnly Property WorkCenterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate WorkCenterCode.
        '''</summary>
        Public ReadOnly Property WorkCenterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WorkCenterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's WarrantyStartDate field.
        '''</summary>
        Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The date is entered as text in a FieldValueTextBox. This field has seven IDs to
                ' keep in step with markup: the field, five validators and
                ' WarrantyStartDateFvDsHyperLink below.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate WarrantyStartDate.
        '''</summary>
        Public ReadOnly Property WarrantyStartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The date fields carry the same five validator kinds as the text fields,
                ' including the max-length one.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate WarrantyStartDate.
        '''</summary>
        Public ReadOnly Property WarrantyStartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate WarrantyStartDate.
        '''</summary>
        Public ReadOnly Property WarrantyStartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate WarrantyStartDate.
        '''</summary>
        Public ReadOnly Property WarrantyStartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate WarrantyStartDate.
        '''</summary>
        Public ReadOnly Property WarrantyStartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the field validation errors for the field WarrantyStartDate
        '''</summary>
        Public ReadOnly Property WarrantyStartDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' Only the three date fields have this extra lookup; the other fields do not. The
                ' control must be of type FvDsHyperLink, or CType throws. If the lookup yields
                ' Nothing, so does this property.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's WarrantyEndDate field.
        '''</summary>
        Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' WarrantyEndDate is looked up separately from WarrantyStartDate. This class
                ' compares nothing between the two dates.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate WarrantyEndDate.
        '''</summary>
        Public ReadOnly Property WarrantyEndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate WarrantyEndDate.
        '''</summary>
        Public ReadOnly Property WarrantyEndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate WarrantyEndDate.
        '''</summary>
        Public ReadOnly Property WarrantyEndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate WarrantyEndDate.
        '''</summary>
        Public ReadOnly Property WarrantyEndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate WarrantyEndDate.
        '''</summary>
        Public ReadOnly Property WarrantyEndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the field validation errors for the field WarrantyEndDate
        '''</summary>
        Public ReadOnly Property WarrantyEndDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' This is the WarrantyEndDate counterpart of the hyperlink above, with the same
                ' seven-ID rule.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's WarrantyCost field.
        '''</summary>
        Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cost is entered as text in a FieldValueTextBox. Nothing in this class
                ' converts or range-checks it.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate WarrantyCost.
        '''</summary>
        Public ReadOnly Property WarrantyCostRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate WarrantyCost.
        '''</summary>
        Public ReadOnly Property WarrantyCostTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate WarrantyCost.
        '''</summary>
        Public ReadOnly Property WarrantyCostFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate WarrantyCost.
        '''</summary>
        Public ReadOnly Property WarrantyCostRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate WarrantyCost.
        '''</summary>
        Public ReadOnly Property WarrantyCostCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's WarrantyCoverage field.
        '''</summary>
        Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' WarrantyCoverage has the usual six IDs. A missing validator yields Nothing only
                ' for its own property.
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate WarrantyCoverage.
        '''</summary>
        Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate WarrantyCoverage.
        '''</summary>
        Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate WarrantyCoverage.
        '''</summary>
        Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate WarrantyCoverage.
        '''</summary>
        Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate WarrantyCoverage.
        '''</summary>
        Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's Model field.
        '''</summary>
        Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' "Model" is a prefix of "ModelYear" and "ModelNotes". The lookup is by exact ID,
                ' so those do not match it, but their validator IDs must keep their full prefixes.
                Return CType(MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate Model.
        '''</summary>
        Public ReadOnly Property ModelRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate Model.
        '''</summary>
        Public ReadOnly Property ModelTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate Model.
        '''</summary>
        Public ReadOnly Property ModelFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate Model.
        '''</summary>
        Public ReadOnly Property ModelRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate Model.
        '''</summary>
        Public ReadOnly Property ModelCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's ModelYear field.
        '''</summary>
        Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The model year is entered as text, like every other field here. This class does
                ' no numeric check on it.
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate ModelYear.
        '''</summary>
        Public ReadOnly Property ModelYearRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate ModelYear.
        '''</summary>
        Public ReadOnly Property ModelYearTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate ModelYear.
        '''</summary>
        Public ReadOnly Property ModelYearFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate ModelYear.
        '''</summary>
        Public ReadOnly Property ModelYearRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate ModelYear.
        '''</summary>
        Public ReadOnly Property ModelYearCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's SerialNo field.
        '''</summary>
        Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' SerialNo has the usual six IDs.
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate SerialNo.
        '''</summary>
        Public ReadOnly Property SerialNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate SerialNo.
        '''</summary>
        Public ReadOnly Property SerialNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate SerialNo.
        '''</summary>
        Public ReadOnly Property SerialNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate SerialNo.
        '''</summary>
        Public ReadOnly Property SerialNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate SerialNo.
        '''</summary>
        Public ReadOnly Property SerialNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's PurchaseDate field.
        '''</summary>
        Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' PurchaseDate is the third date field. It has seven IDs, counting
                ' PurchaseDateFvDsHyperLink below.
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate PurchaseDate.
        '''</summary>
        Public ReadOnly Property PurchaseDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate PurchaseDate.
        '''</summary>
        Public ReadOnly Property PurchaseDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate PurchaseDate.
        '''</summary>
        Public ReadOnly Property PurchaseDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate PurchaseDate.
        '''</summary>
        Public ReadOnly Property PurchaseDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate PurchaseDate.
        '''</summary>
        Public ReadOnly Property PurchaseDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the field validation errors for the field PurchaseDate
        '''</summary>
        Public ReadOnly Property PurchaseDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' This lookup follows the same rules as the two warranty hyperlink lookups: exact
                ' ID, FvDsHyperLink type, and Nothing if not found.
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's PurchaseAmount field.
        '''</summary>
        Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The amount is held as text in the box. This class does no parsing or range
                ' check.
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate PurchaseAmount.
        '''</summary>
        Public ReadOnly Property PurchaseAmountRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmountRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate PurchaseAmount.
        '''</summary>
        Public ReadOnly Property PurchaseAmountTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmountTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate PurchaseAmount.
        '''</summary>
        Public ReadOnly Property PurchaseAmountFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmountFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate PurchaseAmount.
        '''</summary>
        Public ReadOnly Property PurchaseAmountRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmountRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate PurchaseAmount.
        '''</summary>
        Public ReadOnly Property PurchaseAmountCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseAmountCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's Vendor field.
        '''</summary>
        Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Vendor has the usual six IDs.
                Return CType(MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate Vendor.
        '''</summary>
        Public ReadOnly Property VendorRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "VendorRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate Vendor.
        '''</summary>
        Public ReadOnly Property VendorTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "VendorTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate Vendor.
        '''</summary>
        Public ReadOnly Property VendorFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "VendorFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate Vendor.
        '''</summary>
        Public ReadOnly Property VendorRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "VendorRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate Vendor.
        '''</summary>
        Public ReadOnly Property VendorCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "VendorCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's ModelNotes field.
        '''</summary>
        Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' ModelNotes uses the same box type as the short code fields. Its length limit
                ' comes from its TextBoxMaxLengthValidator, not from a different control type.
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate ModelNotes.
        '''</summary>
        Public ReadOnly Property ModelNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate ModelNotes.
        '''</summary>
        Public ReadOnly Property ModelNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate ModelNotes.
        '''</summary>
        Public ReadOnly Property ModelNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate ModelNotes.
        '''</summary>
        Public ReadOnly Property ModelNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate ModelNotes.
        '''</summary>
        Public ReadOnly Property ModelNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the Equipment's GeneralNotes field.
        '''</summary>
        Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' GeneralNotes is the last field. Its five validator IDs must begin with
                ' "GeneralNotes" exactly.
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RequiredFieldValidator used to validate GeneralNotes.
        '''</summary>
        Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the TextBoxMaxLengthValidator used to validate GeneralNotes.
        '''</summary>
        Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the FieldValueValidator used to validate GeneralNotes.
        '''</summary>
        Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the RecordControlCustomValidator user to validate GeneralNotes.
        '''</summary>
        Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the rendering of the CustomValidator used to validate GeneralNotes.
        '''</summary>
        Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        ''' Returns the page that holds this control.
        '''</summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' CType throws InvalidCastException when the hosting page does not derive from
                ' BasePage, so this control can only be placed on such pages. Until the control
                ' joins a page's control tree, MyBase.Page is Nothing and so is this result.
                ' Because the property is declared Shadows, code that sees this object as a plain
                ' Control still gets the untyped base Page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
