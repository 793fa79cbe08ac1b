#Region "Imports statements"

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports ZenvoVo.Data.Validation

#End Region

Namespace UI.Controls.AddRecruitingJobQualificationPage

''' <summary>
''' Entry version of the job qualification panel. JobCode, QualificationCode and Degree are
''' FieldValueTextBox controls, and each field has five validators looked up by ID.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>   _
<System.Web.UI.ToolboxData("<{0}:RecruitingJobQualificationRecordControl runat=server></{0}:RecruitingJobQualificationRecordControl>")>   _
<System.Web.UI.PersistChildren(true)>    _
Public Class RecruitingJobQualificationRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Every new instance wires its special event handlers here, before any child control is used.
    ''' The hook-up method is currently empty.
    ''' </summary>
    Public Sub New()
        ' By the time this line runs, the BaseApplicationRecordControl constructor has already
        ' finished, because Visual Basic runs the base constructor first. Child controls declared
        ' in markup are added only after this constructor returns, so handlers attached here
        ' cannot reach them through the helper properties below.
        Me.AddSpecialEventHookUps()
    End Sub

#Region "Event Handler Delgates; Do not modify or move this code."

    ''' <summary>
    ''' In the shown code this is called only from the constructor, so it runs once per instance. A
    ''' handler attached with AddHandler both here and somewhere else would fire twice for each
    ''' event.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
        
    End Sub
	
#End Region
    
#Region "Section 1: Place your code here."

#End Region


#Region "Helper Properties"
    
    ''' <summary>
    ''' The return type is written out in full because both System.Web.UI.WebControls and
    ''' BaseClasses.Web.UI.WebControls are imported and both have an Image type, so the bare name
    ''' would be ambiguous. The same holds for Literal, RequiredFieldValidator and CustomValidator
    ''' below.
    ''' </summary>
    Public ReadOnly Property RecruitingJobQualificationDialogIcon() As  _
            BaseClasses.Web.UI.WebControls.Image
        Get
                ' Each access searches the child tree again by ID. The ID must match the markup,
                ' or the cast to the declared type fails.
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogIcon"),  _
                        BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The title is a BaseClasses Literal, like the three field labels. If the markup control is
    ''' changed to the System.Web.UI.WebControls Literal, this cast throws.
    ''' </summary>
    Public ReadOnly Property RecruitingJobQualificationDialogTitle() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogTitle"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' JobCodeLabel, QualificationCodeLabel and DegreeLabel hold caption text only. The entered
    ''' values live in the FieldValueTextBox properties that follow each label.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The Show page uses the same ID for a FieldValueLiteral. This cast only accepts a
    ''' FieldValueTextBox.
    ''' </summary>
    Public ReadOnly Property JobCode() As  _
            BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
                ' The control is looked up only when the property is read. So a wrong control type
                ' in markup shows up as an InvalidCastException at the first access in code, not
                ' when the page is parsed.
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCode"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The five JobCode validators follow one naming pattern: field name plus validator kind.
    ''' Renaming the field in markup means renaming all five IDs along with the text box.
    ''' </summary>
    Public ReadOnly Property JobCodeRequiredFieldValidator() As  _
            BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
                ' RequiredFieldValidator here is the BaseClasses type, selected by the full
                ' qualification. A System.Web.UI.WebControls RequiredFieldValidator with this ID
                ' in markup would fail the cast.
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"),  _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As  _
            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"),  _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeFieldValueValidator() As  _
            BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeRecordControlCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
                ' JobCodeRecordControlCustomValidator and JobCodeCustomValidator differ only by
                ' the RecordControl part of the ID and are distinct types. Putting one ID under
                ' the other getter's type throws at first access.
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property JobCodeCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.CustomValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property QualificationCode() As  _
            BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
                ' QualificationCode is also cast to FieldValueTextBox, so a FieldValueLiteral with
                ' this ID cannot be reached through this control.
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCode"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' QualificationCode has the same five validators, named the same way.
    ''' </summary>
    Public ReadOnly Property QualificationCodeRequiredFieldValidator() As  _
            BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
                ' Validators are reached only through these string lookups. Adding another
                ' validator to a field therefore needs a matching getter here, with an ID that
                ' follows the field-plus-kind pattern.
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"),  _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeTextBoxMaxLengthValidator() As  _
            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeTextBoxMaxLengthValidator"),  _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeFieldValueValidator() As  _
            BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeRecordControlCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.CustomValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property DegreeLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Degree() As  _
            BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
                ' This string literal is the only link in this class to the markup control.
                ' Renaming Degree in markup without changing it breaks this getter, while the
                ' other getters keep working.
                Return CType(MiscUtils.FindControlRecursively(Me, "Degree"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Degree has the same five validators, named the same way.
    ''' </summary>
    Public ReadOnly Property DegreeRequiredFieldValidator() As  _
            BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"),  _
                        BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property DegreeTextBoxMaxLengthValidator() As  _
            BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"),  _
                        BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property DegreeFieldValueValidator() As  _
            BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property DegreeRecordControlCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property DegreeCustomValidator() As  _
            BaseClasses.Web.UI.WebControls.CustomValidator
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"),  _
                        BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    
    ''' <summary>
    ''' Returns Nothing when no record data is bound. Otherwise the cast throws if the data is not a
    ''' RecruitingJobQualificationRecord.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingJobQualificationRecord
        ' The readWrite flag is passed to GetRecordData unchanged, so this function adds only the
        ' conversion to the specific record class on top of the base lookup.
        Dim record as IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            ' Whenever GetRecordData yields Nothing, callers get Nothing here too. Every field
            ' read on the result therefore needs a Nothing check first.
            Return Nothing
        End If
        ' CType is used rather than TryCast, so a mismatched record never comes back as Nothing. A
        ' caller that needs to test the record's class should inspect GetRecordData directly.
        return CType(record, ZenvoVo.Business.RecruitingJobQualificationRecord)
    End Function
    
    ''' <summary>
    ''' Hides the base Page so callers get the BasePage type directly. The cast throws if the
    ''' hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BasePage
        Get
            ' Shadows hides by the reference's declared type only. Code that holds this control
            ' through a Control or BaseApplicationRecordControl reference gets the base Page
            ' property and must do the cast itself.
            Return CType(MyBase.Page, BasePage)
        End Get
    End Property

#End Region
End Class

End Namespace
