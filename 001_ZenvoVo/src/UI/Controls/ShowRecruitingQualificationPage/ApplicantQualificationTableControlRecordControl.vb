' Represents one row of the applicant-qualification table. Properties find the row's edit, view
' and selection controls and its ID1, Degree and Explanations literals by ID below this row.
' GetRecord hands back the row's data as an ApplicantQualificationRecord, which
' ApplicantQualificationTableControl uses to resolve the selected record.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.Business

Namespace UI.Controls.ShowRecruitingQualificationPage

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ApplicantQualificationTableControlRecordControl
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

    Public ReadOnly Property ApplicantQualificationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' Lookups start from this row control, so they search only this row's child controls.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' The property is named ID1 and so is the control ID it looks for, so the markup must
            ' use that exact ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

#Region "Public Methods"

    Public Function GetRecord(ByVal readWrite As Boolean) As Business.ApplicantQualificationRecord

        ' Casts what GetRecordData returns for the given readWrite flag. Data of another record
        ' type makes CType throw InvalidCastException.
        Return CType(Me.GetRecordData(readWrite), Business.ApplicantQualificationRecord)

    End Function

#End Region

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows rather than overrides, so code holding this row through a base-class
            ' reference still sees the inherited Page, not this cast one.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
