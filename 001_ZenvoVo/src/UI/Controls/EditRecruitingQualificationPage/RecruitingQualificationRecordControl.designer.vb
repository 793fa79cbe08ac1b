Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls

Namespace UI.Controls.EditRecruitingQualificationPage

    Partial Public Class RecruitingQualificationRecordControl

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RecruitingQualificationDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogIcon"),Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property RecruitingQualificationDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogTitle"),Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"),Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"),Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRequiredFieldValidator"),Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeTextBoxMaxLengthValidator"),Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFieldValueValidator"),Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeRecordControlCustomValidator"),Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationCodeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeCustomValidator"),Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameLabel"),Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationName() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationName"),Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameRequiredFieldValidator"),Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameTextBoxMaxLengthValidator"),Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameFieldValueValidator"),Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameRecordControlCustomValidator"),Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property QualificationNameCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameCustomValidator"),Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"),Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property Notes() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"),Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRequiredFieldValidator"),Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesTextBoxMaxLengthValidator"),Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesFieldValueValidator"),Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesRecordControlCustomValidator"),Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</summary>
        '''<remarks>
        '''Auto-generated field.
        '''To modify move field declaration from designer file to code-behind file.
        '''</remarks>
        Public ReadOnly Property NotesCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesCustomValidator"),Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property
    End Class
End Namespace
