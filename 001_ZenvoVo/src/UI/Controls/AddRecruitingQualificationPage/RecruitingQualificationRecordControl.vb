' Wraps a single qualification record form made of a dialog icon and title, captions, and three
' text fields: QualificationCode, QualificationName and Notes. Each property finds its child by
' string ID through MiscUtils.FindControlRecursively on every read and casts it to the expected
' type. GetRecord turns the base class's record data into a RecruitingQualificationRecord. Unlike
' the table controls in this area, it has no row selection or child enumeration; it stands for one
' record.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.UI

#End Region

  
Namespace UI.Controls.AddRecruitingQualificationPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' Keeps no state beyond what the base record control holds. The typed properties are views onto
''' child controls declared in markup, and their ID strings must match those controls exactly.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:RecruitingQualificationRecordControl runat=server></{0}:RecruitingQualificationRecordControl>")> _
Public Class RecruitingQualificationRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Runs the hook-up routine at construction so any handler added there is attached early.
        ''' The routine is empty, so nothing is attached.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub
        
        'Hook up any events that are to be handled for the "Special" events.
        
        Public Sub AddSpecialEventHookUps()
        
        End Sub
        
        
    
#Region "Image"

        Public ReadOnly Property RecruitingQualificationDialogIcon() As Image
            Get
                ' If the search yields Nothing, CType passes Nothing through. A control with this
                ' ID that is not an Image makes CType throw InvalidCastException.
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogIcon"), Image)
            End Get
        End Property
#End Region

#Region "Label"

        Public ReadOnly Property RecruitingQualificationDialogTitle() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogTitle"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' The Label region holds only Literal captions; the editable fields and their validators
        ''' sit in the TextBox region.
        ''' </summary>
        Public ReadOnly Property QualificationCodeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property QualificationNameLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property NotesLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesLabel"), Literal)
            End Get
        End Property

#End Region

#Region "TextBox"

        ''' <summary>
        ''' Each field follows the same pattern: the text box, then required, max-length,
        ''' field-value, record-level custom and plain custom validators. Each validator is found by
        ''' the field name plus a suffix, so renaming a field's IDs in markup means updating all six
        ''' strings here.
        ''' </summary>
        Public ReadOnly Property QualificationCode() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCode"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property QualificationCodeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationCodeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationCodeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationCodeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationCodeCustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationName() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationName"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property QualificationNameRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationNameTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationNameFieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationNameRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property QualificationNameCustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationNameCustomValidator"), CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' Notes gets the same full set of validator lookups as the two qualification fields,
        ''' including a RequiredFieldValidator.
        ''' </summary>
        Public ReadOnly Property Notes() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property NotesRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property NotesFieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property NotesRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property NotesCustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), CustomValidator)
            End Get
        End Property

#End Region


        ''' <summary>
        ''' Gets the record from the base class through GetRecordData, passing readWrite unchanged,
        ''' and casts it to RecruitingQualificationRecord. Nothing passes through as Nothing, and a
        ''' record of another type makes CType throw.
        ''' </summary>
        Public Overloads Function GetRecord(readWrite As Boolean) As RecruitingQualificationRecord

            Return CType(Me.GetRecordData(readWrite), RecruitingQualificationRecord)

        End Function
        
        
        ''' <summary>
        ''' Shadows hides the base Page only for calls made through this type. DirectCast returns
        ''' Nothing if MyBase.Page is Nothing and throws if the page is not a BasePage.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    
    End Class

#End Region

End Namespace
