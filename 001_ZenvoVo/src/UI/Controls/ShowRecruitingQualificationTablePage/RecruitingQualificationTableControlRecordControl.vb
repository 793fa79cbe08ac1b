' Gives typed access to one row of a recruiting qualification table. The row has edit and view
' image buttons, a radio-button selection control, and value literals for code, name and notes.
' Each property re-runs a recursive search by a fixed ID on every read. GetRecord narrows the base
' record data to RecruitingQualificationRecord.
#Region "Imports statements"

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business
Imports ZenvoVo.UI

#End Region

Namespace UI.Controls.ShowRecruitingQualificationTablePage

#Region "Section 1: Do not modify this section."

    <System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:RecruitingQualificationTableControlRecordControl runat=server></{0}:RecruitingQualificationTableControlRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class RecruitingQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Runs the empty hook during construction, before the row is added to any parent.
        ''' </summary>
        Public Sub New()

            Me.AddSpecialEventHookUps()

        End Sub

        Public Sub AddSpecialEventHookUps()
            ' Do nothing.
        End Sub

        Public ReadOnly Property RecruitingQualificationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        Public ReadOnly Property RecruitingQualificationRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' Typed as TableControlRadioButton, so the control under this ID must be that class or
        ''' derive from it, or the cast throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property RecruitingQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property QualificationName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ' Create Get<TableName>Record method.
        Public Function GetRecord(readWrite As Boolean) As ZenvoVo.Business.RecruitingQualificationRecord

            ' A Nothing from the base method is returned as is. Record data of any other type
            ' throws InvalidCastException on the cast below.
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If

            Return CType(record, ZenvoVo.Business.RecruitingQualificationRecord)

        End Function

        ''' <summary>
        ''' Shadows the base Page by name. The cast throws unless the host page derives from
        ''' BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
