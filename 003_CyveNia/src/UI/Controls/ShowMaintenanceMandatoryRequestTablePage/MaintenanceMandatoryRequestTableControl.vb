' Lists MaintenanceMandatoryRequest rows in a table control and gives typed access to its header,
' search, filter, sort, button and pagination controls, and to the row controls. Each control
' property runs a fresh recursive lookup by ID and casts the result with DirectCast, so nothing is
' cached, and a control of a different type under that ID raises an InvalidCastException when the
' property is read. Row access runs from GetSelectedRecord through GetSelectedRecordControl to the
' row control's own GetRecord. GetRecordControls collects every child record component and casts
' each one to the row control type.
#Region "Imports statements"
Option Strict On

Imports System
Imports System.Data.SqlTypes
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports CyveNia.Business
Imports CyveNia.Data
#End Region


Namespace UI.Controls.ShowMaintenanceMandatoryRequestTablePage

	''' <summary>
	''' This class is an UI Component which lists MaintenanceMandatoryRequest 
	''' records and gives access to the controls of the table and to the 
	''' record of the selected row.
	''' </summary>
	<System.Web.UI.PersistChildren(True), _
		System.Web.UI.ToolboxData("<{0}:MaintenanceMandatoryRequestTableControl runat=server></{0}:MaintenanceMandatoryRequestTableControl>"), _
		System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class MaintenanceMandatoryRequestTableControl
		Inherits BaseApplicationTableControl

		''' <summary>
		''' The constructor runs the hook-up routine once per instance. Its body is empty, so
		''' constructing the control registers no extra handlers.
		''' </summary>
		Public Sub New()
			AddSpecialEventHookUps()
		End Sub

		#Region "AddSpecialEventHookUps method"

		''' <summary>
		''' Anything added here runs during construction, before child controls from markup exist.
		''' Handlers that need a named child control cannot look it up from this point.
		''' </summary>
		Public Sub AddSpecialEventHookUps()
		End Sub
		#End Region

		#Region "Control properties"

		''' <summary>
		''' Every control property below follows one pattern: it searches this control's tree for a
		''' fixed ID and casts the result with DirectCast. If the lookup yields Nothing, the
		''' property returns Nothing. If it yields a control of another type, the cast throws.
		''' Renaming a control ID in markup therefore requires the matching string here to change
		''' too.
		''' </summary>
		Public ReadOnly Property MaintenanceMandatoryRequestTableIcon() As BaseClasses.Web.UI.WebControls.Image
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableIcon"), BaseClasses.Web.UI.WebControls.Image)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestTableTitle() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		''' <summary>
		''' The total-items display is typed as a PagingControl, not a plain literal, so callers can
		''' treat it as paging state.
		''' </summary>
		Public ReadOnly Property MaintenanceMandatoryRequestTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		''' <summary>
		''' The search text box and the search button below are separate lookups. Code that reads
		''' the search text has to fetch the text box itself, because the button exposes only
		''' IThemeButton.
		''' </summary>
		Public ReadOnly Property MaintenanceMandatoryRequestSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
			End Get
		End Property

		''' <summary>
		''' Buttons are cast to the IThemeButton interface rather than a concrete button class. Any
		''' control under this ID must implement that interface, or reading the property throws.
		''' </summary>
		Public ReadOnly Property MaintenanceMandatoryRequestSearchButton() As IThemeButton
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestSearchButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property ProductCode1Label() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode1Label"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		''' <summary>
		''' Each filtered column has a pair of controls: the FieldValueFilterControl and a separate
		''' DropDownList with a matching ID prefix. The same pairing is used for the customer code,
		''' priority and status filters.
		''' </summary>
		Public ReadOnly Property ProductCode1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		''' <summary>
		''' ProductCode1Label and this drop-down serve the filter. ProductCodeLabel further down is
		''' the sortable column header for the same field.
		''' </summary>
		Public ReadOnly Property ProductCode1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestNewButton() As IThemeButton
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestNewButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestEditButton() As IThemeButton
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestEditButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestDeleteButton() As IThemeButton
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDeleteButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestExportButton() As IThemeButton
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestExportButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property MaintenanceMandatoryRequestPagination() As IPagination
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestPagination"), IPagination)
			End Get
		End Property

		''' <summary>
		''' Column headers are typed FieldSortControl, so they act as sort toggles rather than plain
		''' text.
		''' </summary>
		Public ReadOnly Property RequestIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property TypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property CustomerCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property EquipmentCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property PriorityFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property PriorityFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		''' <summary>
		''' Unlike the other column headers, the request detail header is a plain Literal. That
		''' column cannot be sorted through a header control.
		''' </summary>
		Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property StatusFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property StatusFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
			Get
				Return DirectCast(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		#End Region

		#Region "GetSelectedRecord Methods"

		''' <summary>
		''' Call this method to retrieve a reference to the record for the selected row in the control.
		''' </summary>
		''' <param name="readWrite">True if the caller wants to open the record for read/write, false for 
		''' read only.</param>
		''' <returns>A record object or null if no row was selected.</returns>
		''' <remarks></remarks>
		Public Function GetSelectedRecord(ByVal readWrite As Boolean) As MaintenanceMandatoryRequestRecord
			' Delegates to GetSelectedRecordControl, which also returns Nothing when no row is
			' selected.
			Dim recControl As MaintenanceMandatoryRequestTableControlRecordControl = Me.GetSelectedRecordControl()

			' With no selected row there is no record to open, so Nothing is passed back instead
			' of calling into a row control.
			If recControl Is Nothing Then
				Return Nothing
			End If

			' The readWrite flag passes through unchanged to the row control, which may also
			' return Nothing if no record is available.
			Return recControl.GetRecord(readWrite)
		End Function

		''' <summary>
		''' Call this method to retrieve a reference to the record control hosting the selected row in the control.
		''' </summary>
		''' <returns>A record control object or null if no row was selected.</returns>
		''' <remarks></remarks>
		Public Function GetSelectedRecordControl() As MaintenanceMandatoryRequestTableControlRecordControl
			' The base class resolves the selected row as a generic IRecordComponent. This method
			' only narrows its type.
			Dim selectedRecordComponent As IRecordComponent = Me.GetSelectedRecordComponent()

			If selectedRecordComponent Is Nothing Then
				Return Nothing
			End If

			' The cast assumes the selected component is this table's row control type. Any other
			' IRecordComponent here raises an InvalidCastException.
			Return DirectCast(selectedRecordComponent, MaintenanceMandatoryRequestTableControlRecordControl)
		End Function

		''' <summary>
		''' Call this method to retrieve the record controls of all rows in the control.
		''' </summary>
		''' <returns>An array of record control objects.</returns>
		''' <remarks></remarks>
		Public Function GetRecordControls() As MaintenanceMandatoryRequestTableControlRecordControl()
			' Gathers the record components that are children of this table. The order of the
			' returned array follows this list.
			Dim recordControlList As IRecordComponent() = Utils.MiscUtils.GetChildRecordComponents(Me)

			' VB array bounds are upper indices, so Length - 1 gives an array of exactly Length
			' slots. For 3 rows that is New X(2), indices 0 to 2. With no rows it is New X(-1), an
			' empty array.
			Dim recControlList As MaintenanceMandatoryRequestTableControlRecordControl() = New MaintenanceMandatoryRequestTableControlRecordControl(recordControlList.Length - 1) {}

			Dim i As Integer = 0
			' Copies element by element because an IRecordComponent array cannot be cast as a
			' whole to the row control array type.
			Do While i < recordControlList.Length
				' Each element is cast individually. A child record component of any other type
				' makes the whole call throw instead of being skipped.
				recControlList(i) = DirectCast(recordControlList(i), MaintenanceMandatoryRequestTableControlRecordControl)
				i += 1
			Loop

			Return recControlList
		End Function

		#End Region

		''' <summary>
		''' Shadows hides the inherited Page with a BasePage-typed version. Code that holds this
		''' control through a base-class reference still gets the untyped inherited property.
		''' </summary>
		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Throws InvalidCastException if the hosting page does not derive from BasePage.
				Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property
	End Class


End Namespace
