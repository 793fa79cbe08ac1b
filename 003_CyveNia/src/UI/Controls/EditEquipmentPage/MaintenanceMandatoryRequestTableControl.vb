' Gives code behind the EditEquipment page typed access to the mandatory maintenance request
' table: its title, search box, filters, buttons, pagination and sortable column headers. Each
' child property looks up its control by ID with a recursive search every time it is read. The
' record helpers wrap the base selection and child record APIs, casting results to
' MaintenanceMandatoryRequestTableControlRecordControl. The Page property narrows the hosting page
' to BasePage.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System
Imports System.Collections
Imports System.ComponentModel

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports CyveNia.Business
Imports CyveNia.UI
Imports CyveNia.UI.Controls.EditEquipmentPage


#End Region

  
Namespace UI.Controls.EditEquipmentPage

''' <summary>
''' Table control for the mandatory maintenance requests shown on the
''' EditEquipment page. It gives access to the table's filters, buttons,
''' column headers and record controls.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControl runat=server></{0}:MaintenanceMandatoryRequestTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestTableControl
        Inherits CyveNia.UI.BaseApplicationTableControl

        ''' <summary>
        ''' Hook-ups are called from the constructor, so whatever AddSpecialEventHookUps attaches is
        ''' in place before this control's Init and Load events fire.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

	''' <summary>
	''' The body is empty, so construction attaches no extra handlers.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub
	
#Region "Public Properties"

	''' <summary>
	''' Every getter repeats a recursive search from this control, so cache the result when reading
	''' it many times. If the search gives Nothing, the property returns Nothing, and a control of
	''' another type makes CType throw InvalidCastException.
	''' </summary>
	Public ReadOnly Property MaintenanceMandatoryRequestTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
	End Property

	''' <summary>
	''' Typed as the IThemeButton interface, so any control with this ID that implements it is
	''' accepted, whatever its concrete button class.
	''' </summary>
	Public ReadOnly Property MaintenanceMandatoryRequestSearchButton() As IThemeButton
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchButton"), IThemeButton)
		End Get
	End Property

	''' <summary>
	''' TypeCodeLabel (a Literal) and TypeCodeLabel1 (a FieldSortControl) are separate controls, and
	''' each getter's type must match the control with that ID in the markup.
	''' </summary>
	Public ReadOnly Property TypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	''' <summary>
	''' The filter control and its drop-down list are fetched by separate IDs, so each must exist in
	''' the markup for its property to return it.
	''' </summary>
	Public ReadOnly Property TypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property TypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	''' <summary>
	''' The location code labels follow the same pattern: LocationCodeLabel1 is a Literal and
	''' LocationCodeLabel2 is a sortable header.
	''' </summary>
	Public ReadOnly Property LocationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property LocationCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property LocationCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property
       
	''' <summary>
	''' The add, edit, delete, save and export buttons are all reached through IThemeButton, and
	''' this class attaches no handlers to them.
	''' </summary>
	Public ReadOnly Property MaintenanceMandatoryRequestAddButton() As IThemeButton
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestAddButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestEditButton() As IThemeButton
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestEditButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestDeleteButton() As IThemeButton
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDeleteButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property MaintenanceMandatoryRequestSaveButton() As IThemeButton
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSaveButton"), IThemeButton)
		End Get
	End Property
        
    Public ReadOnly Property MaintenanceMandatoryRequestExportButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestExportButton"), IThemeButton)
        End Get
    End Property
        
	''' <summary>
	''' Returned as the IPagination interface, so the concrete paging control can change without
	''' changing callers.
	''' </summary>
	Public ReadOnly Property MaintenanceMandatoryRequestPagination() As IPagination
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestPagination"), IPagination)
		End Get
	End Property

	''' <summary>
	''' Sortable column headers are FieldSortControl; RequestDetailLabel further down is a plain
	''' Literal, so that column has no sort control here.
	''' </summary>
	Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property GroupCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DepartmentCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property LocationCodeLabel2() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel2"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property StatusLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

#End Region

#Region "Generated Record Property"

    ''' <summary>
    ''' Returns Nothing when no row is selected; otherwise it asks the selected record control for
    ''' its record, read-write when readWrite is True.
    ''' </summary>
    Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
       
        Dim recCntl As MaintenanceMandatoryRequestTableControlRecordControl = GetSelectedRecordControl()
        If recCntl Is Nothing Then
            Return Nothing
        End If
        Return recCntl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' The base call returns a general IRecordComponent, and the CType throws if the selected
    ''' component is some other record control type.
    ''' </summary>
    Public Overloads Function GetSelectedRecordControl() As MaintenanceMandatoryRequestTableControlRecordControl
        Dim recInterface As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If recInterface Is Nothing Then
            Return Nothing
        Else
            Return CType(recInterface, MaintenanceMandatoryRequestTableControlRecordControl)
        End If
    End Function
   
    ''' <summary>
    ''' Casts every child record component, so an empty table gives an empty array and a child of
    ''' another record type makes CType throw. ToArray with the element type yields the typed array
    ''' that the final CType needs.
    ''' </summary>
    Public Overloads Function GetRecordControls() As MaintenanceMandatoryRequestTableControlRecordControl()
        Dim recList As ArrayList = New ArrayList()
        Dim recInterfaceArray As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        For Each recInterface As BaseClasses.IRecordComponent In recInterfaceArray
            recList.Add(CType(recInterface, MaintenanceMandatoryRequestTableControlRecordControl))
        Next recInterface
        Return CType(recList.ToArray(GetType(MaintenanceMandatoryRequestTableControlRecordControl)), MaintenanceMandatoryRequestTableControlRecordControl())
    End Function

#End Region
        
#Region "Helper Properties"
	
    ''' <summary>
    ''' Shadows hides the inherited Page only when accessed through a reference of this class's
    ''' type, and the CType throws if the hosting page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

End Namespace
