' Wraps one row of the applicant-qualification table on the show-applicant page. Properties find
' the row's selection radio button and its code, degree and explanation literals by ID on every
' read. GetRecord passes readWrite to GetRecordData and casts the result to an
' ApplicantQualificationRecord.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel.Design
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business

#End Region

  
Namespace UI.Controls.ShowApplicantPage

#Region "Section 1: User-defined extensions to the RecordControl."
  
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ApplicantQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Calls AddSpecialEventHookUps once per row instance, at construction.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Add event hook-ups to the user interface elements"

''' <summary>
''' Public as well as called from the constructor, so calling it again would attach each handler
''' added here twice.
''' </summary>
Public Sub AddSpecialEventHookUps()

End Sub

#End Region

#Region "Base Control declarations"

        
        ''' <summary>
        ''' Each property below repeats a recursive ID search under this row and casts the result; a
        ''' mismatched control type raises InvalidCastException when the property is read.
        ''' </summary>
        Public ReadOnly Property ApplicantQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
         End Property
        
        Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property
        
        Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Degree"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property
        
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Explanations"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property

    
#End Region

#Region "Functions to get and set the record"

    ''' <summary>
    ''' Nothing from GetRecordData is returned as Nothing; any other record must be an
    ''' ApplicantQualificationRecord, or the cast throws.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord
        
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
    
        If rec Is Nothing Then
            Return Nothing
        Else
            Return CType(rec, ApplicantQualificationRecord)
        End If
    End Function

    ''' <summary>
    ''' Typed Page for code using this row class; base-typed references still get the inherited
    ''' Page, and a host that is not a BasePage makes the cast throw.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region

End Namespace
