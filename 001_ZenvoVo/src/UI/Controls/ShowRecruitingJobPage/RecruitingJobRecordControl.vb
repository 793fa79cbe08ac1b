' Gives typed access to the controls of a single recruiting-job record and to the record behind
' them. Most fields come as a pair: a caption Literal and a FieldValueLiteral holding the value.
' Every property finds its control by a fixed string ID through a recursive search from this
' control on each read, with nothing stored between reads. GetRecord narrows the base class's
' untyped record data to RecruitingJobRecord, and Page narrows the host page to BasePage.
#Region "Imports statements"

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business
Imports ZenvoVo.UI

#End Region

Namespace UI.Controls.ShowRecruitingJobPage

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' PersistChildren(True) keeps nested markup as child controls. The {0} in ToolboxData becomes
    ''' whatever tag prefix the control is registered under.
    ''' </summary>
    <System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:RecruitingJobRecordControl runat=server></{0}:RecruitingJobRecordControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class RecruitingJobRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The hook runs during construction, before this control can be placed in any page.
        ''' </summary>
        Public Sub New()

            Me.AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' The hook's body is empty, so construction wires nothing here.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            ' Do nothing.
        End Sub

        ''' <summary>
        ''' If the lookup yields Nothing, the property returns Nothing. A control with this ID but
        ''' of another type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property RecruitingJobDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Value controls use the field name without the Label suffix. JobCode and JobCodeLabel are
        ''' separate lookups with separate types, so their IDs must stay distinct in the markup.
        ''' </summary>
        Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobQualificationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobQualifications() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualifications"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property HoursLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Hours() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hours"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalaryLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' This property does no formatting of the salary; it only returns the control found under
        ''' the ID.
        ''' </summary>
        Public ReadOnly Property Salary() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Salary"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ' Create Get<TableName>Record method.
        Public Function GetRecord(readWrite As Boolean) As ZenvoVo.Business.RecruitingJobRecord

            ' readWrite goes straight to the base method, and a Nothing result is returned as
            ' Nothing without reaching the cast.
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If

            ' Throws InvalidCastException if the base record data is not a RecruitingJobRecord.
            Return CType(record, ZenvoVo.Business.RecruitingJobRecord)

        End Function

        ''' <summary>
        ''' Hides the base Page by name, so code holding this control as its base type still gets
        ''' the base property. The cast throws if the host page is not a BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
