' Declares the page class for a searchable, paged list of recruiting recruiter records. It has the
' same session marker, constructor hook and typed accessors as the two record pages. Its fields
' cover a search box, drop-down filters on code and name, New, Edit, Delete and Export buttons,
' pagination, and headers for three columns.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.Business
Imports ZenvoVo.Data


Imports ZenvoVo.UI

#End Region

Namespace UI

''' <summary>
''' The session marker interface gives this list page read-write session state.
''' </summary>
Public Class ShowRecruitingRecruiterTablePage
        Inherits ZenvoVo.UI.BaseApplicationPage

  Implements System.Web.SessionState.IRequiresSessionState
  
  ''' <summary>
  ''' When the constructor runs, every control field is still Nothing, and that includes the fields
  ''' seen inside the empty hook it calls.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub
  
  Public Sub AddSpecialEventHookUps()
  End Sub

  Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
    Get
      Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
    End Get
  End Property
  
  ''' <summary>
  ''' The cast throws InvalidCastException if the request's application object is not a global_asax
  ''' instance.
  ''' </summary>
  Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
    Get
      Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
    End Get
  End Property
  
  ''' <summary>
  ''' Each field is bound to the server control with the same ID. Renaming a field without renaming
  ''' the control leaves the field Nothing.
  ''' </summary>
  Protected Shadows Head1 As System.Web.UI.HtmlControls.HtmlHead
	
  Protected Shadows ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
	
  Protected Shadows PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
	
  Protected Shadows SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
	
  Protected Shadows PageHeader As ZenvoVo.UI.Header
	
  Protected Shadows Menu As ZenvoVo.UI.Menu
	
  Protected Shadows RecruitingRecruiterTableIcon As BaseClasses.Web.UI.WebControls.Image
	
  Protected Shadows RecruitingRecruiterTableTitle As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruitingRecruiterTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
	
  Protected Shadows RecruitingRecruiterTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	
  Protected Shadows RecruitingRecruiterSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
	
  Protected Shadows RecruitingRecruiterSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
	
  Protected Shadows RecruitingRecruiterSearchButton As GalveTor.UI.ThemeButton
	
  ''' <summary>
  ''' Each filter consists of a Literal label, a FieldValueFilterControl and that filter's own
  ''' DropDownList.
  ''' </summary>
  Protected Shadows RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruiterCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows RecruiterCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  Protected Shadows RecruiterNameLabel As BaseClasses.Web.UI.WebControls.Literal
	
  Protected Shadows RecruiterNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	
  Protected Shadows RecruiterNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	
  Protected Shadows RecruitingRecruiterNewButton As GalveTor.UI.ThemeButton
	
  Protected Shadows RecruitingRecruiterEditButton As GalveTor.UI.ThemeButton
	
  Protected Shadows RecruitingRecruiterDeleteButton As GalveTor.UI.ThemeButton
	
  Protected Shadows RecruitingRecruiterExportButton As GalveTor.UI.ThemeButton
	
  Protected Shadows RecruitingRecruiterPagination As GalveTor.UI.Pagination
	
  ''' <summary>
  ''' Only the code and name columns have a FieldSortControl with a matching LinkButton. NotesLabel
  ''' is a Literal, so the notes column cannot be sorted.
  ''' </summary>
  Protected Shadows RecruiterCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows RecruiterCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows RecruiterNameLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	
  Protected Shadows RecruiterNameLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	
  Protected Shadows NotesLabel As BaseClasses.Web.UI.WebControls.Literal
	
  ''' <summary>
  ''' The repeater name ends in 0 and must match its control ID.
  ''' </summary>
  Protected Shadows RecruitingRecruiterTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	
  ''' <summary>
  ''' The table control type comes from this page's own controls namespace.
  ''' </summary>
  Protected Shadows RecruitingRecruiterTableControl As ZenvoVo.UI.Controls.ShowRecruitingRecruiterTablePage.RecruitingRecruiterTableControl
	
  Protected Shadows PageFooter As ZenvoVo.UI.Footer
	
  Protected Shadows ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	
  Protected Shadows Form1 As System.Web.UI.HtmlControls.HtmlForm
	
  Protected Shadows Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
	
End Class

End Namespace
