' Manages the employee education table on the add-employee page: typed properties return its icon,
' title, paging control, add and delete buttons and column headers, each looked up by a fixed ID
' string at the moment it is read. Row work is delegated to
' EmployeeEducationTableControlRecordControl: GetSelectedRecord asks GetSelectedRecordControl for
' the selected row component, then asks that row for its EmployeeEducationRecord, while
' GetRecordControls casts every child record component to the row type. Every result passes
' through CType, so Nothing passes through as Nothing, and a control or component of another type
' raises InvalidCastException.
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

#Region "EmployeeEducationTableControl"

''' <summary>
''' Summary of EmployeeEducationTableControl.
''' </summary>
<PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 ToolboxData("<{0}:EmployeeEducationTableControl runat=server></{0}:EmployeeEducationTableControl>")> _
Public Class EmployeeEducationTableControl
    Inherits BaseApplicationTableControl
	
	Public Sub New()
		' AddSpecialEventHookUps runs once per instance, during construction, so any handler
		' wiring placed there is attached when the control is created.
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
    
	Public ReadOnly Property EmployeeEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' No field caches the result, so every read of this or any other accessor repeats the
			' recursive search, and the ID string must match the markup exactly.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property EmployeeEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property EmployeeEducationTotalItems() As PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTotalItems"), PagingControl)
		End Get
	End Property

	Public ReadOnly Property EmployeeEducationAddButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationAddButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property EmployeeEducationDeleteButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationDeleteButton"), IThemeButton)
		End Get
	End Property

	''' <summary>
	''' The three column headers are FieldSortControl while ExplanationLabel is a plain Literal, so
	''' changing a header's control type in markup means changing the cast target here as well.
	''' </summary>
	Public ReadOnly Property Date1Label() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property Date2Label1() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property EducationLabel1() As FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

    ' Get the TableControlRowControl
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
        ' Returns Nothing when no row is selected; otherwise readWrite is passed unchanged to the
        ' row's GetRecord, which decides whether the record may be edited.
        Dim rc As GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl = Me.GetSelectedRecordControl()
        If rc Is Nothing Then
            Return Nothing
        End If
        
        Return rc.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl
        Dim container As IRecordComponent = Me.GetSelectedRecordComponent()
        If container Is Nothing Then
            Return Nothing
        End If
        
        ' A selected component of any other row type raises InvalidCastException here rather than
        ' being reported as no selection.
        Return CType(container, GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl)
    End Function
    
    Public Function GetRecordControls() As GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl()
    	Dim list() As IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
    	' Declaring arr(list.Length - 1) sizes the array exactly: three child components give
    	' arr(2), indexes 0 to 2, and zero components give arr(-1), an empty array, for which the
    	' loop below never runs.
    	Dim arr(list.Length - 1) As GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl
    	Dim i As Integer
    	For i= 0 To list.Length - 1
    		arr(i) = CType(list(i), GalveTor.UI.Controls.AddEmployeePage.EmployeeEducationTableControlRecordControl)
    	Next
    	Return arr
  	End Function

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Shadows hides the base Page only when the control is referenced through this type;
			' code holding a base-class reference still gets the untyped Page. The cast throws if
			' the hosting page does not derive from BasePage.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property
		
#End Region

End Class

#End Region

End Namespace
