' Wraps one row of the applicant-experience table on the show-applicant page. Typed properties
' find the row's selection radio button and its display literals by ID on every read. GetRecord
' passes readWrite to GetRecordData and casts the result to an ApplicantExperianceRecord.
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
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantExperianceTableControlRecordControl runat=server></{0}:ApplicantExperianceTableControlRecordControl>")> _
Public Class ApplicantExperianceTableControlRecordControl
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
        ''' This property and the literals below each repeat an ID search under this row and cast
        ''' the result to the declared type; a control of another type raises InvalidCastException
        ''' when the property is read.
        ''' </summary>
        Public ReadOnly Property ApplicantExperianceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantExperianceRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
         End Property
        
        ''' <summary>
        ''' Date12 and Date21 are looked up by these exact IDs, so renaming either one in the markup
        ''' breaks its lookup.
        ''' </summary>
        Public ReadOnly Property Date12() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Date12"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property
        
        Public ReadOnly Property Date21() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Date21"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property
        
        Public ReadOnly Property Experiance() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Experiance"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property
        
        Public ReadOnly Property Explanation1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"Explanation1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
         End Property

    
#End Region

#Region "Functions to get and set the record"

    ''' <summary>
    ''' GetRecordData returns Nothing, which is passed back as Nothing, or a record that must be an
    ''' ApplicantExperianceRecord, or the cast throws.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ApplicantExperianceRecord
        
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
    
        If rec Is Nothing Then
            Return Nothing
        Else
            Return CType(rec, ApplicantExperianceRecord)
        End If
    End Function

    ''' <summary>
    ''' Typed Page for code using this row class; a base-typed reference still gets the inherited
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
