' Gives typed access to the applicant-qualification table on the show-applicant page and to its
' rows. The icon, title, total-items and column-caption properties each search this control's
' subtree by ID on every read and cast the result. GetSelectedRecord goes through
' GetSelectedRecordControl, which casts the GetSelectedRecordComponent result, and then hands the
' readWrite flag to that row's GetRecord to get an ApplicantQualificationRecord. GetRecordControls
' casts every child record component into a typed row array.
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

#Region "Section 1: ApplicantQualificationTableControl"

    ' Do not modify this section to avoid losing your edits.
  
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Calls AddSpecialEventHookUps once per instance, at construction.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Add event hook-ups to the user interface elements"

''' <summary>
''' Public as well as called from the constructor, so an extra call would attach any handler added
''' here a second time.
''' </summary>
Public Sub AddSpecialEventHookUps()

End Sub

#End Region

#Region "Control Tag property declarations"

      ''' <summary>
      ''' Each property below searches this control's subtree for its ID again on every read; a
      ''' Nothing result passes through, while a control of another type raises
      ''' InvalidCastException.
      ''' </summary>
      Public ReadOnly Property ApplicantQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
          End Get
      End Property
      
      Public ReadOnly Property ApplicantQualificationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      ''' <summary>
      ''' Typed as a PagingControl, unlike the Literal captions, so the element with this ID must be
      ''' one.
      ''' </summary>
      Public ReadOnly Property ApplicantQualificationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ApplicantQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
          End Get
      End Property
      
      ''' <summary>
      ''' The column captions here are plain Literal controls, not FieldSortControl, so this table
      ''' offers no sort headers through these properties.
      ''' </summary>
      Public ReadOnly Property QualificationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"QualificationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property DegreeLabel1() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"DegreeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property
      
      Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
          Get
              Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me,"ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
          End Get
      End Property

#End Region

#Region "Get the selected record"

  ''' <summary>
  ''' Returns Nothing when no row is selected; otherwise the selected row's GetRecord decides what
  ''' readWrite means.
  ''' </summary>
  Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ApplicantQualificationRecord
      Dim recCtl As ApplicantQualificationTableControlRecordControl = GetSelectedRecordControl
      If recCtl Is Nothing Then
          Return Nothing
      Else
          Return recCtl.GetRecord(readWrite)
      End If
  End Function

  
  ''' <summary>
  ''' Nothing passes through the cast, but a selected component of another record-control type
  ''' raises InvalidCastException.
  ''' </summary>
  Public Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl
      Return CType(GetSelectedRecordComponent(), ApplicantQualificationTableControlRecordControl)
  End Function

  ''' <summary>
  ''' Returns the rows in the order GetChildRecordComponents lists them, and depends on that call
  ''' returning an array.
  ''' </summary>
  Public Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()
      Dim recordList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)

      ' The declaration takes an upper bound. Four components give recCtlList(3), with slots 0 to
      ' 3. Zero components give recCtlList(-1), an empty array, so the loop is skipped and an
      ' empty array is returned.
      Dim recCtlList(recordList.Length - 1) As ApplicantQualificationTableControlRecordControl

      Dim i As Integer
      For i = 0 To recordList.Length - 1
         ' A child that is not an ApplicantQualificationTableControlRecordControl makes the whole
         ' call fail with InvalidCastException.
         recCtlList(i) = CType(recordList(i), ApplicantQualificationTableControlRecordControl)
      Next i

      Return recCtlList
  End Function
    
#End Region


        
        ''' <summary>
        ''' Shadows applies only through this class's type; the cast throws if the hosting page is
        ''' not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property   

  
End Class

#End Region

End Namespace
