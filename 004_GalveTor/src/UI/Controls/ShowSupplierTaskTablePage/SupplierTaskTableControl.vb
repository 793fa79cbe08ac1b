' Table control for a supplier task list that gives typed access to its child controls and to the
' rows it contains. Each control property searches this control's subtree by ID with
' FindControlRecursively and casts the result, so the search runs again on every access. The
' record helpers pass from the table to the selected row control and on to its SupplierTaskRecord,
' and the row control's GetRecord does the final step. Page is narrowed to BasePage for code that
' needs the application page type.
Imports System.ComponentModel
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports GalveTor.Business


Namespace UI.Controls.ShowSupplierTaskTablePage


<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControl runat=server></{0}:SupplierTaskTableControl>")> _
Public Class SupplierTaskTableControl
        Inherits BaseApplicationTableControl

	' Default Constructor 
    Public Sub New()
        ' The base constructor runs first, and then AddSpecialEventHookUps, whose body here is
        ' empty.
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Called once per instance from the constructor, so any handler added here is attached at
    ''' construction time.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

	Public ReadOnly Property SupplierTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' CType passes Nothing through unchanged, but throws InvalidCastException if a control
			' with this ID exists and is not an Image; every lookup property below follows the
			' same rule.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
	End Property

	''' <summary>
	''' Typed as the IThemeButton interface rather than a concrete class, so any control under this
	''' ID that implements it will work; the other buttons follow the same pattern.
	''' </summary>
	Public ReadOnly Property SupplierTaskSearchButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskSearchButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property SupplierCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property SupplierCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property SupplierCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskNewButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskNewButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskEditButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskEditButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskDeleteButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskDeleteButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskExportButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskExportButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskPagination() As IPagination
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskPagination"), IPagination)
		End Get
	End Property

	Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TaskDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SupplierCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' Unlike the other column headers, which are FieldSortControl instances, this one is a plain
	''' Literal, so it offers no sorting.
	''' </summary>
	Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property SupplierContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property PurchasingRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' Chains GetSelectedRecordControl and the row's GetRecord. When nothing is selected it returns
	''' Nothing instead of throwing, and readWrite is passed unchanged to the row.
	''' </summary>
	Public Function GetSelectedRecord(ByVal readWrite As Boolean) As SupplierTaskRecord
		Dim myRecCntrl As SupplierTaskTableControlRecordControl = Me.GetSelectedRecordControl()
		If (myRecCntrl Is Nothing) Then
			Return Nothing
		End If
		Return myRecCntrl.GetRecord(readWrite)
	End Function

	Public Function GetSelectedRecordControl() As SupplierTaskTableControlRecordControl
		Dim selectedRecord As IRecordComponent = Me.GetSelectedRecordComponent()
		If (selectedRecord Is Nothing) Then
			Return Nothing
		End If
		' Throws InvalidCastException if the selected component is not a
		' SupplierTaskTableControlRecordControl.
		Return CType(selectedRecord, SupplierTaskTableControlRecordControl)
	End Function

	''' <summary>
	''' Casts each child record component to the row control type and keeps their order; for
	''' example, three child components give a three-element array with indexes 0 to 2.
	''' </summary>
	Public Function GetRecordControls() As SupplierTaskTableControlRecordControl()
		Dim recCntrls As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
		' The upper bound is Length - 1, so zero components give Dim castedRecCntrls(-1), which VB
		' treats as an empty array rather than an error.
		Dim castedRecCntrls(recCntrls.Length - 1) As SupplierTaskTableControlRecordControl
		For i As Integer = 0 To recCntrls.Length - 1
			castedRecCntrls(i) = CType(recCntrls(i), SupplierTaskTableControlRecordControl)
		Next i
		Return castedRecCntrls
	End Function

	''' <summary>
	''' Shadows hides the base Page only when the call goes through this class's type; a call
	''' through a base-typed reference still gets the base property. The CType throws if the hosting
	''' page is not a BasePage.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

End Class

End Namespace ' GalveTor.UI.Controls.ShowSupplierTaskTablePage
