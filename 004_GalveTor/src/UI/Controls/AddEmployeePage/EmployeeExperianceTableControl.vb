' Gives typed access to the header and toolbar controls of an experience table and to the row
' controls it contains. Header parts, buttons and sort controls are found by ID anywhere below
' this control, each time a property is read. Selection follows a chain: GetSelectedRecord calls
' GetSelectedRecordControl, which calls the base GetSelectedRecordComponent, and then asks that
' row for its record. GetRecordControls casts every child record component to the row type.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business

Namespace UI.Controls.AddEmployeePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' These are the same designer attributes as on the row controls; PersistChildren(True) keeps the
''' nested header and row markup that the lookups search.
''' </summary>
<PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:EmployeeExperianceTableControl runat=server></{0}:EmployeeExperianceTableControl>")> _
Public Class EmployeeExperianceTableControl
	Inherits BaseApplicationTableControl

 	
	''' <summary>
	''' AddSpecialEventHookUps runs here, once per table instance, during construction.
	''' </summary>
	Public Sub New() 

	    Me.AddSpecialEventHookUps()
		
	End Sub

	
	Public Sub AddSpecialEventHookUps()
	End Sub


''' <summary>
''' Icon, title and paging control are found by ID on every read; a control whose type differs from
''' the declared one throws on the cast.
''' </summary>
Public ReadOnly Property  EmployeeExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
End Property

Public ReadOnly Property  EmployeeExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property

Public ReadOnly Property  EmployeeExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
    End Get
End Property

''' <summary>
''' CType to the IThemeButton interface succeeds for any control that implements it, whatever its
''' concrete button class is.
''' </summary>
Public ReadOnly Property EmployeeExperianceAddButton() As IThemeButton
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceAddButton"), IThemeButton)
    End Get
End Property

Public ReadOnly Property EmployeeExperianceDeleteButton() As IThemeButton
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceDeleteButton"), IThemeButton)
    End Get
End Property

''' <summary>
''' Three column headers are FieldSortControl instances, but ExplanationLabel1 is a plain Literal,
''' so that column has no sort control to look up.
''' </summary>
Public ReadOnly Property  Date1Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
End Property

Public ReadOnly Property  Date2Label3() As BaseClasses.Web.UI.WebControls.FieldSortControl 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
End Property

Public ReadOnly Property  ExperianceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
End Property

Public ReadOnly Property  ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property

''' <summary>
''' When no row is selected, Nothing is returned; otherwise the selected row builds the record
''' through its own GetRecord with the same readWrite flag.
''' </summary>
Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord
    Dim c As EmployeeExperianceTableControlRecordControl = Me.GetSelectedRecordControl()
    If c Is Nothing Then
       Return Nothing
    End If
    Return c.GetRecord(readWrite)

End Function

''' <summary>
''' The cast throws if the selected component is not this table's row type.
''' </summary>
Public Shadows Function GetSelectedRecordControl() As EmployeeExperianceTableControlRecordControl
    Dim c As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
    If c Is Nothing Then
       Return Nothing
    End If
    Return CType(c, EmployeeExperianceTableControlRecordControl)

End Function

''' <summary>
''' The result is rebuilt from the child components on each call, and it has the same order and
''' length as the array from GetChildRecordComponents.
''' </summary>
Public Shadows Function GetRecordControls() As EmployeeExperianceTableControlRecordControl()
	  
    Dim recControls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
    ' The upper bound is Length - 1, so three components give indices 0 to 2. Zero components give
    ' an upper bound of -1, which is an empty array.
    Dim list = new EmployeeExperianceTableControlRecordControl(recControls.Length - 1) {}
    Dim i As Integer
    For i = 0 To recControls.Length - 1
        ' A child component of any other type makes CType throw, so the whole call fails rather
        ' than skipping it.
        list(i) = CType(recControls(i), EmployeeExperianceTableControlRecordControl)
    Next i
    Return list
End Function


''' <summary>
''' DirectCast throws if the host page is not a BasePage, and it passes Nothing through as Nothing.
''' </summary>
Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
        Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
End Property

End Class

#End Region


End Namespace
