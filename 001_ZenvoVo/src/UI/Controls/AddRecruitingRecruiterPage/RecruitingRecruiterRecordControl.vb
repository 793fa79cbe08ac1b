#Region "Imports statements"

' You may add your own Imports statements here.

Option Strict On

Imports BaseClasses.Web.UI.WebControls
Imports System
Imports BaseClasses.Data

#End Region

#Region "RecruitingRecruiterRecordControl class"

Namespace UI.Controls.AddRecruitingRecruiterPage

''' <summary>
''' Single-record form control for a recruiting recruiter entry. Like the table control, it holds no
''' fields and finds each child control by ID on every property access. The IDs here must therefore
''' match the markup, and each cast throws if the control under that ID has another type.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<System.Web.UI.PersistChildren(true)> _
<System.Web.UI.ToolboxData("<{0}:RecruitingRecruiterRecordControl runat=server></{0}:RecruitingRecruiterRecordControl>")> _
Public class RecruitingRecruiterRecordControl 
        Inherits BaseApplicationRecordControl
        
#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' The base constructor runs before the hook call. AddSpecialEventHookUps is currently empty,
    ''' so construction adds nothing beyond the base class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub
        
    ' Add any special initialization events that you need to setup here.
    Public Sub AddSpecialEventHookUps()
    End Sub
        
    Public ReadOnly Property RecruitingRecruiterDialogIcon() As Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogIcon"), Image)
        End Get
    End Property

   
    Public ReadOnly Property RecruitingRecruiterDialogTitle() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDialogTitle"), Literal)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterCodeLabel() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), Literal)
        End Get
    End Property

   
    ''' <summary>
    ''' Each input field is followed by its own set of validators, each found independently by ID:
    ''' required field, maximum length, field value, record-level custom, and plain custom.
    ''' </summary>
    Public ReadOnly Property RecruiterCode() As FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), FieldValueTextBox)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), RequiredFieldValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterCodeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterCodeFieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), FieldValueValidator)
        End Get
    End Property

   
    ''' <summary>
    ''' Each field has two custom validators under different IDs, a RecordControlCustomValidator and
    ''' a plain CustomValidator. Each gets its own property so the two can be reached separately.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterCodeCustomValidator() As CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), CustomValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameLabel() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameLabel"), Literal)
        End Get
    End Property

   
    ''' <summary>
    ''' RecruiterName repeats the RecruiterCode layout: one FieldValueTextBox plus the same five
    ''' validator kinds. Adding a field in this style means adding six matching properties and six
    ''' matching markup IDs.
    ''' </summary>
    Public ReadOnly Property RecruiterName() As FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterName"), FieldValueTextBox)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameRequiredFieldValidator() As RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameRequiredFieldValidator"), RequiredFieldValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameFieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameFieldValueValidator"), FieldValueValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameRecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameRecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

   
    Public ReadOnly Property RecruiterNameCustomValidator() As CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterNameCustomValidator"), CustomValidator)
        End Get
    End Property

   
    Public ReadOnly Property NotesLabel() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), Literal)
        End Get
    End Property

   
    ''' <summary>
    ''' Notes repeats the same text box and five-validator layout, including its own required-field
    ''' validator.
    ''' </summary>
    Public ReadOnly Property Notes() As FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), FieldValueTextBox)
        End Get
    End Property

   
    Public ReadOnly Property NotesRequiredFieldValidator() As RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"), RequiredFieldValidator)
        End Get
    End Property

   
    Public ReadOnly Property NotesTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
        End Get
    End Property

   
    Public ReadOnly Property NotesFieldValueValidator() As FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"), FieldValueValidator)
        End Get
    End Property

   
    Public ReadOnly Property NotesRecordControlCustomValidator() As RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"), RecordControlCustomValidator)
        End Get
    End Property

   
    Public ReadOnly Property NotesCustomValidator() As CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"), CustomValidator)
        End Get
    End Property

   
    ''' <summary>
    ''' Fetches the record data from the base class with the readWrite flag and narrows it to
    ''' RecruitingRecruiterRecord. Nothing is returned as Nothing, and a record of any other type
    ''' makes the CType throw.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As Business.RecruitingRecruiterRecord
        Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        Else
            Return CType(record, Business.RecruitingRecruiterRecord)
        End If
    End Function

    ''' <summary>
    ''' Same BasePage-typed shadow of Page as in the table control. It throws if the hosting page is
    ''' not a BasePage.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

    
End Class

#End Region

End Namespace
