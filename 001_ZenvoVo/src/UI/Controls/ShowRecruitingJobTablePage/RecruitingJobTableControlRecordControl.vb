' Represents one row of the recruiting-job table. Typed properties find the row's edit, view and
' selection controls and its field literals (job code, name, type code, qualifications,
' description, hours and salary) by ID, searching from this row. GetRecord returns the row's data
' as a RecruitingJobRecord. RecruitingJobTableControl depends on this class when it resolves the
' selected row and lists all rows, so the row markup must use these IDs and control types.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.Business

Namespace UI.Controls.ShowRecruitingJobTablePage

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:RecruitingJobTableControlRecordControl runat=server></{0}:RecruitingJobTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingJobTableControlRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handler"

    Public Sub AddSpecialEventHookUps()
        ' Make any changes to the event hook-ups here.
        ' This method is always called last in the constructor,
        ' so any changes you make here will override any other
        ' event hook-ups

    End Sub

#End Region

  
#Region "Control Properties"

    Public ReadOnly Property RecruitingJobRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The lookup starts from this row control, so it searches only this row's child
            ' controls.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' Each field literal is found by an ID string equal to the property name, so renaming one in
    ''' the markup needs the matching change here.
    ''' </summary>
    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobQualifications() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualifications"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Hours() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Hours"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Salary() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Salary"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Casts the base class's record data to RecruitingJobRecord, passing readWrite straight to
    ''' GetRecordData. Data of another type makes CType throw InvalidCastException.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As Business.RecruitingJobRecord

        Return CType(Me.GetRecordData(readWrite), Business.RecruitingJobRecord)

    End Function

#End Region

    ''' <summary>
    ''' Shadows rather than overrides, so code holding this row through a base-type reference still
    ''' gets the inherited, uncast Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
