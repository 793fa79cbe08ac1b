' Exposes, through ID lookups, the selection and editing controls of a record control bound to an
' EquipmentCalibrationRecord, and returns that record. Every property searches the subtree under
' Me and casts what it finds. As a result, each instance resolves its own children even when
' several instances on a page reuse the same IDs. No lookup is cached, so each read reflects the
' current control tree. GetRecord narrows what the base class's GetRecordData returns, and Page
' narrows the hosting page to BasePage.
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
Imports BaseClasses.Data

Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace UI.Controls.EditEquipmentPage

    ''' <summary>
    ''' The attributes match the customer task control. Nested markup is kept as child controls,
    ''' which the property lookups below depend on.
    ''' </summary>
    <PersistChildren(True)> _
    <ToolboxData("<{0}:EquipmentCalibrationTableControlRecordControl runat=server></{0}:EquipmentCalibrationTableControlRecordControl>")> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class EquipmentCalibrationTableControlRecordControl
        Inherits GalveTor.UI.BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Runs at creation, before the instance is attached to any page, so Page is still Nothing
        ''' here.
        ''' </summary>
        Public Sub New()
            ' Any handlers added to the hook-up method would run at this point, before the
            ' declared child controls exist.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so no events are wired when an instance is built. A second explicit
        ''' call would double-attach any handlers added later.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

#End Region

#Region "Section 2: Do not modify this section."

        '******************************************************************************
        ' These properties provide strongly typed access to the 
        ' Record Selector controls in this record control.
        '******************************************************************************
        Public ReadOnly Property EquipmentCalibrationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' The row selector is a TableControlRadioButton. Because the search starts at Me,
                ' each instance finds its own button even when the same ID appears in several
                ' instances.
                Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        '******************************************************************************
        ' These properties provide strongly typed access to the 
        ' data editing controls in this record control.
        '******************************************************************************

        Public ReadOnly Property CalibrationDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' CalibrationDate, CalibrationTitle, CalibrationNo, CalibrationBy and Notes each
                ' have a text box and five validator lookups. No caption-literal lookups appear in
                ' this class.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CalibrationDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' The qualified name avoids a clash with the same-named validator in the imported
                ' System.Web.UI.WebControls namespace.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Only the property is fetched here. Any length limit lives on the validator
                ' control itself, not in this code.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' CalibrationDate is the only field in this class with a hyperlink lookup. FvDsHyperLink
        ''' is unqualified, so it resolves through the file's imports.
        ''' </summary>
        Public ReadOnly Property CalibrationDateFvDsHyperLink() As FvDsHyperLink
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The cast requires the markup control with this ID to be a FieldValueTextBox or a
                ' subclass of it; otherwise reading the property throws.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' CalibrationNo uses a text box like the other fields, so anything read from it
                ' through this property arrives as text.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CalibrationNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationBy() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' The CalibrationBy lookups repeat the same five-validator set. Renaming the field
                ' means renaming all six ID strings.
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationBy"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CalibrationByRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationByTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationByFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationByRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CalibrationByCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' Notes follows the same pattern as the fields above it, so its markup ID and type
                ' must stay in step with this property.
                Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property NotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' This is the final child lookup. The members that follow deal with the bound
                ' record and the page, not with child controls.
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '******************************************************************************
        ' This method returns the single instance of the record
        ' that this control is "bound" to. You should use this record object within
        ' your Page's Event Handlers to access the data that was loaded into this record.
        '
        ' The parameter to this function determines whether the record is 
        ' opened for editing.  Pass True if you intend to make changes
        ' to the record.  Pass False if the record will be used for read-only purposes.
        '******************************************************************************
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentCalibrationRecord
            ' The base class supplies the record. True requests an editable instance and False a
            ' read-only one, and the flag is passed through as given.
            Dim c As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            ' A missing record yields Nothing rather than an exception, so callers must check the
            ' result before reading its fields.
            If c Is Nothing Then
                Return Nothing
            End If
            ' The explicit narrowing is required under Option Strict On. It throws
            ' InvalidCastException if the bound record is some other IRecord type.
            Return CType(c, GalveTor.Business.EquipmentCalibrationRecord)
        End Function

        ''' <summary>
        ''' This property hides the inherited Page with a BasePage-typed version. It applies only
        ''' when the caller holds this class's own type.
        ''' </summary>
        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This returns Nothing until the control is on a page, and throws if the hosting
                ' page does not derive from BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
