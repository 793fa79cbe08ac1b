' Models one row of the current-openings listing table. It gives typed access to the row's edit
' and view image buttons, its selection radio button, and six field value literals. GetRecord
' casts the base GetRecordData result to RecruitingCurrentOpeningsDetailRecord. The table control
' uses this type when it returns its selected row and its row array.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Utils
Imports ZenvoVo.Data


Namespace UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage

''' <summary>
''' PersistChildren(True) keeps the row's nested markup as child controls, and those children are
''' what the recursive lookups search.
''' </summary>
<System.Web.UI.PersistChildren(True)>
<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsDetailTableControlRecordControl runat=server></{0}:RecruitingCurrentOpeningsDetailTableControlRecordControl>")>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
Public Class RecruitingCurrentOpeningsDetailTableControlRecordControl
        Inherits BaseApplicationRecordControl
  
  ''' <summary>
  ''' Calls the hook-up routine, which has an empty body, so the row attaches no handlers at
  ''' construction.
  ''' </summary>
  Public Sub New()
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
    
      
  End Sub

#Region "Helper Properties"

    Public ReadOnly Property RecruitingCurrentOpeningsDetailRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' The search starts from this row control, so each row resolves its own edit button
            ' even when every row repeats the same ID. Each read searches again.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            ' The row's selection control is a TableControlRadioButton. A control of another type
            ' under this ID raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' ID1, JobCode, Reference, RecruiterCode, DepartmentCode and JobDescription are all
            ' FieldValueLiteral controls found by their exact IDs. A missing one comes back as
            ' Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

#End Region

#Region "Helper Functions"
  
   
    ''' <summary>
    ''' readWrite is passed straight to the base GetRecordData and the result is cast to
    ''' RecruitingCurrentOpeningsDetailRecord. Nothing stays Nothing, and a record of another type
    ''' raises InvalidCastException.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingCurrentOpeningsDetailRecord        
            Return CType(Me.GetRecordData(readWrite), Global.ZenvoVo.Business.RecruitingCurrentOpeningsDetailRecord)
    End Function

    ''' <summary>
    ''' Gives Page as BasePage. The cast fails on any other page class, and the value is Nothing
    ''' until the row is on a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class
     
    
End Namespace
