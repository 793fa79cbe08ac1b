' Gives typed access to the child controls of one job-qualification record view and to the record
' it shows. Each helper property finds its control by ID with a recursive search of this control's
' subtree, then casts it to the expected web control type. The IDs and types used here must
' therefore match the markup. GetRecord and Page narrow what the base class returns to this
' application's business record and page types.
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

Namespace UI.Controls.ShowRecruitingJobQualificationPage

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>   _
<System.Web.UI.PersistChildren(true)>    _
<System.Web.UI.ToolboxData("<{0}:RecruitingJobQualificationRecordControl runat=server></{0}:RecruitingJobQualificationRecordControl>")>   _
Public Class RecruitingJobQualificationRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Hookups run from the constructor, so anything added to AddSpecialEventHookUps runs before
    ''' this control is added to any page's control tree.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

#Region "Event Handler Delgates; Do not modify or move this code."

    ''' <summary>
    ''' Registers no handlers at present. Event wiring that must exist as soon as the control is
    ''' created belongs here.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
         
    End Sub
	
#End Region
    
#Region "Section 1: Place your code here."

#End Region


#Region "Helper Properties"
    
    ''' <summary>
    ''' This property, like every helper property below, repeats the recursive search on each access
    ''' and caches nothing. CType passes a Nothing result through unchanged. It throws
    ''' InvalidCastException when a control with this ID exists but has another type.
    ''' </summary>
    Public ReadOnly Property RecruitingJobQualificationDialogIcon() As  _
            BaseClasses.Web.UI.WebControls.Image
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogIcon"),  _
                        BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobQualificationDialogTitle() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDialogTitle"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCode() As  _
            BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCode"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueLiteral)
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
            BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCode"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueLiteral)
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
            BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Degree"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    
    ''' <summary>
    ''' Calls the base GetRecordData, passing readWrite through, then narrows the result to the
    ''' job-qualification record type. It returns Nothing when the base yields no record. The cast
    ''' throws if the bound record is of a different record class.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingJobQualificationRecord
        Dim record as IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        End If
        return CType(record, ZenvoVo.Business.RecruitingJobQualificationRecord)
    End Function
    
    ''' <summary>
    ''' Shadows rather than overrides, so only callers that hold a reference of this class's type
    ''' get the BasePage view. The cast throws if the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BasePage
        Get
            Return CType(MyBase.Page, BasePage)
        End Get
    End Property

#End Region
End Class

End Namespace
