' Drives the employee position table on the add-employee page and exposes typed handles for its
' icon, title, paging control, add and delete buttons, and its four sortable column headers. Each
' handle searches for a fixed control ID when it is read and casts the result with CType.
' Selection flows from GetSelectedRecordControl, which narrows the selected record component to
' EmployeePositionTableControlRecordControl, to GetSelectedRecord, which asks that row for its
' EmployeePositionRecord. GetRecordControls applies the same narrowing to every child record
' component and returns them in one array.
#Region "Imports statements"

Option Strict On
Imports System

Imports System.Web.UI
Imports System.ComponentModel.Design

Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

#End Region

' This namespace is referred to by classes in both the UI and the Business layer.
Namespace UI.Controls.AddEmployeePage

#Region "EmployeePositionTableControl"

''' <summary>
''' Summary of EmployeePositionTableControl.
''' </summary>
<ToolboxData("<{0}:EmployeePositionTableControl runat=server></{0}:EmployeePositionTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class EmployeePositionTableControl
    Inherits BaseApplicationTableControl
	
	Public Sub New()
		' AddSpecialEventHookUps is called from the constructor, so any wiring added to it runs
		' once when each table control is built.
		AddSpecialEventHookUps()
	End Sub
	
#Region "Event Handlers"
	
    ' ***********************************************************************
    ' * Nothing of much interest for code generation in this function usually,
    ' * except that when the framework is requesting hookups for events.
    ' ***********************************************************************
	
    Public Sub AddSpecialEventHookUps()
	End Sub
	
#End Region
#Region "Helper functions"
	
#End Region

#Region "Convenience methods to provide easy access to objects on this control"
    
	Public ReadOnly Property EmployeePositionTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' Lookups are repeated on every read with nothing cached, and the literal ID has to
			' match the markup exactly.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property EmployeePositionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property EmployeePositionTotalItems() As PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTotalItems"), PagingControl)
		End Get
	End Property

	Public ReadOnly Property EmployeePositionAddButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionAddButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property EmployeePositionDeleteButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionDeleteButton"), IThemeButton)
		End Get
	End Property

	''' <summary>
	''' PositionIDLabel1, StartDateLabel, EndDateLabel1 and NoteLabel are all FieldSortControl; a
	''' header switched to another control type in markup would make its cast throw.
	''' </summary>
	Public ReadOnly Property PositionIDLabel1() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDLabel1"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property StartDateLabel() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property EndDateLabel1() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateLabel1"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property NoteLabel() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteLabel"), FieldSortControl)
		End Get
	End Property

    ' Get the TableControlRowControl
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeePositionRecord
        ' No selected row gives Nothing; otherwise readWrite is forwarded to the row's GetRecord.
        Dim rc As GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl = Me.GetSelectedRecordControl()
        If rc Is Nothing Then
            Return Nothing
        End If
        
        Return rc.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl
        Dim container As IRecordComponent = Me.GetSelectedRecordComponent()
        If container Is Nothing Then
            Return Nothing
        End If
        
        ' A selected component that is not an EmployeePositionTableControlRecordControl raises
        ' InvalidCastException rather than yielding Nothing.
        Return CType(container, GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl)
    End Function
    
    Public Function GetRecordControls() As GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl()
    	Dim list() As IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
    	' The upper bound list.Length - 1 fits the array exactly: two child components give
    	' arr(1), with slots 0 and 1, and none gives arr(-1), an empty array that the loop leaves
    	' untouched.
    	Dim arr(list.Length - 1) As GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl
    	Dim i As Integer
    	For i= 0 To list.Length - 1
    		arr(i) = CType(list(i), GalveTor.UI.Controls.AddEmployeePage.EmployeePositionTableControlRecordControl)
    	Next
    	Return arr
  	End Function

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' The cast fails when the hosting page does not inherit BasePage, and callers that
			' hold a base-class reference bypass this Shadows property.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property
		
#End Region

End Class

#End Region

End Namespace
