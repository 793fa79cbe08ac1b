Option Strict On
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls

Imports CyveNia.Business
Imports CyveNia.Data
Imports CyveNia.UI

Namespace UI.Controls.AddEquipmentPage


'
''' <summary>
''' MaintenanceMandatoryRequestTableControl Custom Control Class
''' </summary>
<ToolboxData("<{0}:MaintenanceMandatoryRequestTableControl runat=server></{0}:MaintenanceMandatoryRequestTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class MaintenanceMandatoryRequestTableControl
	Inherits BaseApplicationTableControl
		
	Public Sub New()
		' The base constructor runs first, so base-class state exists before the hook-up call
		' below.
		MyBase.New

		' This runs inside the constructor, before child controls from the markup are added. Any
		' code placed in AddSpecialEventHookUps cannot use the lookup properties below, which
		' would return Nothing at that point.
		Me.AddSpecialEventHookUps
	End Sub
	
	Public Sub AddSpecialEventHookUps()
	End Sub

	' Control Properties
    
	
	'' Labels and Literals
	
    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestTableIcon.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestTableIcon() As BaseClasses.Web.UI.WebControls.Image
	Get
		' This and each lookup below search the control tree again on every access, with no
		' caching, so hold the result in a local when it is used repeatedly. If no control has the
		' ID, CType of Nothing returns Nothing. If a control with that ID has a different type, an
		' InvalidCastException is thrown. Renaming the ID in the markup therefore breaks only at
		' runtime.
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableIcon"),BaseClasses.Web.UI.WebControls.Image)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestTableTitle.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestTableTitle() As BaseClasses.Web.UI.WebControls.Literal
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableTitle"),BaseClasses.Web.UI.WebControls.Literal)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestTotalItems.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTotalItems"),BaseClasses.Web.UI.WebControls.PagingControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestSearchArea.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchArea"),BaseClasses.Web.UI.WebControls.SearchTextControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestSearchButton.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestSearchButton() As IThemeButton
	Get
		' The cast is to an interface, so the control with this ID must implement IThemeButton.
		' Its concrete class is free to change.
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchButton"),IThemeButton)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.TypeCodeLabel.
    ''' </summary>
    Public ReadOnly Property TypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"),BaseClasses.Web.UI.WebControls.Literal)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.TypeCodeFilter.
    ''' </summary>
    Public ReadOnly Property TypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "TypeCodeFilter"),BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.TypeCodeFilterDropDownList.
    ''' </summary>
    Public ReadOnly Property TypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "TypeCodeFilterDropDownList"),BaseClasses.Web.UI.WebControls.DropDownList)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.LocationCodeLabel1.
    ''' </summary>
    Public ReadOnly Property LocationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeLabel1"),BaseClasses.Web.UI.WebControls.Literal)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.LocationCodeFilter.
    ''' </summary>
    Public ReadOnly Property LocationCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeFilter"),BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.LocationCodeFilterDropDownList.
    ''' </summary>
    Public ReadOnly Property LocationCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeFilterDropDownList"),BaseClasses.Web.UI.WebControls.DropDownList)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestAddButton.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestAddButton() As IThemeButton
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestAddButton"),IThemeButton)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestDeleteButton.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestDeleteButton() As IThemeButton
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDeleteButton"),IThemeButton)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestExportButton.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestExportButton() As IThemeButton
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestExportButton"),IThemeButton)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.MaintenanceMandatoryRequestPagination.
    ''' </summary>
    Public ReadOnly Property MaintenanceMandatoryRequestPagination() As IPagination
	Get
		' The paging control found here must implement IPagination. Otherwise the cast throws
		' instead of returning Nothing.
		Return CType(MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestPagination"),IPagination)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.RequestTitleLabel.
    ''' </summary>
    Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.TypeCodeLabel1.
    ''' </summary>
    Public ReadOnly Property TypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "TypeCodeLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.GroupCodeLabel1.
    ''' </summary>
    Public ReadOnly Property GroupCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "GroupCodeLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.DepartmentCodeLabel1.
    ''' </summary>
    Public ReadOnly Property DepartmentCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.LocationCodeLabel2.
    ''' </summary>
    Public ReadOnly Property LocationCodeLabel2() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "LocationCodeLabel2"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.RequestDateLabel.
    ''' </summary>
    Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "RequestDateLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.RequestByLabel.
    ''' </summary>
    Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "RequestByLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.PriorityLabel.
    ''' </summary>
    Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "PriorityLabel"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.RequestDetailLabel.
    ''' </summary>
    Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"),BaseClasses.Web.UI.WebControls.Literal)
	End Get
	End Property

    ''' <summary>
    ''' Gets a reference to CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl.StatusLabel1.
    ''' </summary>
    Public ReadOnly Property StatusLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
	Get
		Return CType(MiscUtils.FindControlRecursively(Me, "StatusLabel1"),BaseClasses.Web.UI.WebControls.FieldSortControl)
	End Get
	End Property

    ''' <summary>
    ''' This method returns the data record that is selected in the CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl
    ''' </summary>
    ''' <remarks>
    ''' If a row is not selected a null value is returned.
    ''' If a row is selected the corresponding data record is returned.
    ''' </remarks>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As MaintenanceMandatoryRequestRecord
        Dim recControl As MaintenanceMandatoryRequestTableControlRecordControl = Me.GetSelectedRecordControl()
	    ' No selected row yields Nothing, not an exception, so callers must test the result before
	    ' using it.
	    If recControl Is Nothing Then
	        Return Nothing
	    End If
	    ' The readWrite flag is passed through unchanged. Whether the record may be edited is
	    ' decided by the row control, not by this table.
	    Return recControl.GetRecord(readWrite)
	End Function

    ''' <summary>
    ''' This method returns the data record control corresponds to the selected row in the CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl
    ''' </summary>
    ''' <remarks>
    ''' If a row is not selected a null value is returned.
    ''' If a row is selected the corresponding data record control is returned.
    ''' </remarks>
    Public Function GetSelectedRecordControl() As MaintenanceMandatoryRequestTableControlRecordControl
        ' Nothing from the base lookup means no row is selected. That Nothing is passed back
        ' unchanged.
        Dim selectedRecord As IRecordComponent = Me.GetSelectedRecordComponent()
	    If selectedRecord Is Nothing Then
	        Return Nothing
	    End If
	    ' A selected component that is not this table's row type throws InvalidCastException here.
	    ' The method returns Nothing only when nothing is selected.
	    Return CType(selectedRecord, MaintenanceMandatoryRequestTableControlRecordControl)
	End Function

    ''' <summary>
    ''' This method returns all the data record controls in the CyveNia.UI.Controls.AddEquipmentPage.MaintenanceMandatoryRequestTableControl
    ''' </summary>
    Public Function GetRecordControls() As MaintenanceMandatoryRequestTableControlRecordControl()
		' Each call builds a fresh array from the current child controls. Rows added or removed
		' later are not reflected in an array returned earlier.
		Dim recList As IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
		' The upper bound is Length - 1, so three rows give indices 0 to 2, and zero rows give a
		' bound of -1. That is an empty array, so callers get an empty array rather than Nothing
		' when the table has no rows.
		Dim recControlList(recList.Length - 1) As MaintenanceMandatoryRequestTableControlRecordControl
		
		Dim i As Integer = 0
		Do While i < recList.Length
			' Every child record component is assumed to be this table's row type. A component of
			' any other type here throws InvalidCastException instead of being skipped.
			recControlList(i) = CType(recList(i), MaintenanceMandatoryRequestTableControlRecordControl)
			i = i + 1
		Loop
		Return recControlList
	End Function

	'
	'The Page instance property returns a strongly typed reference to the Page that this control is used in.
	'
	''' <summary>
	''' The page instance that this user control is located in.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Shadows hides the base Page only when the caller holds this class type. Code that
			' reaches the control through a base-type reference still gets the untyped Page. The
			' cast throws if the hosting page does not derive from BasePage. Before the control is
			' placed on a page, MyBase.Page is Nothing and so is the result.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

End Class

End Namespace
