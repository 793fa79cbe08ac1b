' Handles one row of the job-qualification table. Properties find the row's edit and view image
' buttons, its selection radio button, and literals showing JobCode, QualificationCode and Degree
' by ID on each read. GetRecord narrows the row's record data to RecruitingJobQualificationRecord,
' and Page narrows the host page to BasePage.
#Region "Imports statements"

Option Strict On

' Imports for standard ASP.NET namespaces
Imports System


' Imports using Iron Speed Designer standard namespaces
Imports BaseClasses.Utils
' Imports using Iron Speed Designer namespaces that are specific to this application
Imports ZenvoVo.Business

Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.ShowRecruitingJobQualificationTablePage

    ''' <summary>
    ''' PersistChildren(True) keeps the row's nested markup as child controls, which the recursive
    ''' lookups need.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.PersistChildren(True)> _
    <System.Web.UI.ToolboxData("<{0}:RecruitingJobQualificationTableControlRecordControl runat=server></{0}:RecruitingJobQualificationTableControlRecordControl>")> _
    Public Class RecruitingJobQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl 
#Region "Base class contructor"

        ''' <summary>
        ''' The parameterless base constructor runs implicitly first. The hook then attaches
        ''' handlers before the row joins the page lifecycle.
        ''' </summary>
        Public Sub New()

  
            Me.AddSpecialEventHookUps()

        End Sub
#End Region

#Region "Support for special events."

        ''' <summary>
        ''' Empty hook for handler wiring. Child controls do not exist yet when it runs.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            
        End Sub

#End Region

#Region "Descendant event enablers"


#End Region

        ' This is where you put your custom code.

#Region "Record Controls"
''' <summary>
''' Each lookup searches this row's own subtree. With one instance per row, the same ID resolves to
''' that row's button.
''' </summary>
Public ReadOnly Property RecruitingJobQualificationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
End Property

Public ReadOnly Property RecruitingJobQualificationRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
End Property

''' <summary>
''' The radio button that marks this row as the selected one.
''' </summary>
Public ReadOnly Property RecruitingJobQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
End Property
''' <summary>
''' These cells are FieldValueLiteral controls, so they display values and accept no edits here.
''' </summary>
Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
End Property
Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
End Property
Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
End Property
#End Region

    ''' <summary>
    ''' Passes readWrite through and casts the result. It returns Nothing when no record exists and
    ''' throws InvalidCastException if the record is another type.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite as Boolean) As RecruitingJobQualificationRecord
    
    
        Dim record As BaseClasses.IRecord = GetRecordData(readWrite )
        If record Is Nothing Then
            Return Nothing
        End If
    
        Return DirectCast(record, RecruitingJobQualificationRecord)
	End Function
   
''' <summary>
''' Shadows applies only through a reference typed as this class. The cast fails on a page that does
''' not derive from BasePage.
''' </summary>
Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
        Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
End Property

    End Class

    
End Namespace
