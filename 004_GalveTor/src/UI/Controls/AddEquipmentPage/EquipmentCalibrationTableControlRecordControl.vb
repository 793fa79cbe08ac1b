' Exposes, as typed read-only properties, the controls that make up one equipment calibration
' record: a row-selection radio button and five fields (date, title, number, by, notes). Each
' field has a text box and five validators, and the date field also has a link. Every property
' looks up its control by ID with FindControlRecursively, starting from this control, and then
' casts it, so the ID strings here must match the markup exactly. GetRecord turns the base class's
' record data into an EquipmentCalibrationRecord. The constructor runs AddSpecialEventHookUps,
' which adds no handlers as written, so any hook added there is wired as soon as an instance
' exists.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI

#End Region

  
Namespace UI.Controls.AddEquipmentPage

#Region "Section 1: Do not modify this section."

<System.Web.UI.ToolboxData("<{0}:EquipmentCalibrationTableControlRecordControl runat=server></{0}:EquipmentCalibrationTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EquipmentCalibrationTableControlRecordControl
        Inherits BaseApplicationRecordControl
    
        ''' <summary>
        ''' Runs the hook method once per instance, right after the implicit base constructor.
        ''' Handlers added there therefore exist before the control takes part in any page
        ''' life-cycle step.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub
        
        ''' <summary>
        ''' Adds no handlers as written. Because it runs from the constructor, anything placed here
        ''' cannot rely on Page or on child controls, since neither is attached yet at that point.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Passes readWrite straight through to the base GetRecordData and casts the result. A
        ''' Nothing result comes back as Nothing, while data of any other record type makes CType
        ''' throw InvalidCastException.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As EquipmentCalibrationRecord
            Return CType(Me.GetRecordData(readWrite), EquipmentCalibrationRecord)
        End Function
        
        ''' <summary>
        ''' Finds the TableControlRadioButton for this record by ID. Like every property here it
        ''' holds no field, so nothing is cached between reads.
        ''' </summary>
        Public ReadOnly Property EquipmentCalibrationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                ' Each read repeats the recursive search from Me. Code that uses the same control
                ' several times in one request can keep the result in a local variable instead.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property
        
        ''' <summary>
        ''' Text box for the CalibrationDate field. Seven IDs share this prefix: the box, five
        ''' validators and the link. Renaming the field in the markup therefore means changing seven
        ''' strings in this class.
        ''' </summary>
        Public ReadOnly Property CalibrationDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                ' If the lookup yields Nothing, the property returns Nothing, because CType of
                ' Nothing to a class type is Nothing. A control found under this ID but of a
                ' different type makes CType throw InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        ''' <summary>
        ''' Five validator kinds follow each field's text box in the same order: required, max
        ''' length, field value, record-control custom and plain custom. Across the five fields that
        ''' makes 25 validator properties.
        ''' </summary>
        Public ReadOnly Property CalibrationDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Only finds the validator; this class sets no length limit or other option on it.
        ''' </summary>
        Public ReadOnly Property CalibrationDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing inside this class reads the validator properties. They exist so page code, or
        ''' code in Section 2, can reach them without repeating the ID string.
        ''' </summary>
        Public ReadOnly Property CalibrationDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' A RecordControlCustomValidator, distinct from the plain CustomValidator below. Each has
        ''' its own ID, so each must be present in the markup to be found.
        ''' </summary>
        Public ReadOnly Property CalibrationDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                ' Same lookup-and-cast pattern. A missing control yields Nothing, so callers
                ' should check before setting properties on it.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Only the date field has an FvDsHyperLink in this class; no other field exposes a link.
        ''' </summary>
        Public ReadOnly Property CalibrationDateFvDsHyperLink() As FvDsHyperLink
            Get
                ' FvDsHyperLink is written unqualified, so it resolves through the file's Imports
                ' rather than through the full namespace spelled out on the other properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationDateFvDsHyperLink"), FvDsHyperLink)
            End Get
        End Property
        
        ''' <summary>
        ''' Text box for CalibrationTitle, followed by its five validators under the same prefix.
        ''' </summary>
        Public ReadOnly Property CalibrationTitle() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitle"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationTitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                ' A FieldValueTextBox and its validators are separate controls, so moving the box
                ' in the markup does not move the validators found here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationTitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationTitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationTitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationTitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationTitleCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' CalibrationNo is a FieldValueTextBox like the other fields, so this class does no
        ''' numeric parsing of it.
        ''' </summary>
        Public ReadOnly Property CalibrationNo() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNo"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationNoRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationNoTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                ' Each field's max-length validator is returned under its own type,
                ' TextBoxMaxLengthValidator, not as a generic validator.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationNoFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationNoRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationNoCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationNoCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Text box for CalibrationBy, followed by its five validators.
        ''' </summary>
        Public ReadOnly Property CalibrationBy() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationBy"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationByRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationByTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationByFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                ' Field-value validator for CalibrationBy, found by an ID that must carry the
                ' exact CalibrationBy prefix.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationByRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        Public ReadOnly Property CalibrationByCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CalibrationByCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Notes text box. It has the same five validator properties as the other fields, though
        ''' whether each validator is enabled is not decided in this class.
        ''' </summary>
        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property
        
        Public ReadOnly Property NotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property
        
        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property
        
        Public ReadOnly Property NotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property
        
        Public ReadOnly Property NotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the 25 validator properties. Notes, like title, number and by, has no link
        ''' control.
        ''' </summary>
        Public ReadOnly Property NotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Shadows the inherited Page so callers get a BasePage without casting. Shadows hides
        ''' rather than overrides, so code holding this object through a base-type reference still
        ''' gets the inherited Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' CType throws InvalidCastException if the host page is not a BasePage. Before the
                ' control is added to a page, MyBase.Page is Nothing, and so is the result.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class

#End Region
    
#Region "Section 2: You may safely modify the code in this section. It will not be regenerated unless you delete this entire section. Then any modifications you make will be lost."

    
#End Region

  
End Namespace
