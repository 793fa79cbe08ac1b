' Provides the table-level control of the current-openings list: typed accessors for its icon,
' title, paging, search, date and title filters, action buttons and sortable column headers, plus
' typed wrappers over the base table control's selection and child-row lookups. No field holds a
' child control; each accessor searches the subtree by ID through MiscUtils.FindControlRecursively
' and casts the result. Selection runs from GetSelectedRecord to GetSelectedRecordControl to the
' base GetSelectedRecordComponent, then back to the row control's GetRecord, so a missing
' selection at either step comes back as Nothing.
Imports System
Imports System.Web
Imports System.Web.HttpServerUtility
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.UI

Namespace UI.Controls.ShowRecruitingCurrentOpeningsTablePage

''' <summary>
'''  The RecruitingCurrentOpeningsTableControl class provides the
'''  table-level UI for the user interface of the RecruitingCurrentOpenings table.
''' </summary>
<ToolboxData("<{0}:RecruitingCurrentOpeningsTableControl runat=server></{0}:RecruitingCurrentOpeningsTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class RecruitingCurrentOpeningsTableControl
	Inherits BaseApplicationTableControl

#Region " Class Constructor "

	''' <summary>
	''' AddSpecialEventHookUps is empty in this class, so construction currently wires no handlers;
	''' any handler added there runs on every instantiation.
	''' </summary>
	Public Sub New()
		' Add your own code here. 
		' It will not be modified by the code generator.
		Me.AddSpecialEventHookUps()
			
	End Sub

	''' <summary>
	''' Hook-up point for event handlers of the controls in this table-level control.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	
	End Sub

#End Region

#Region " Declarations of Child Controls for this Table"

	''' <summary>
	''' Each of these accessors repeats a full recursive search on every read, so code that uses a
	''' control many times should keep it in a local variable. The ID string must match the markup
	''' ID exactly, because a mismatch only shows at run time.
	''' </summary>
	Public ReadOnly Property RecruitingCurrentOpeningsTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' DirectCast passes Nothing through unchanged, but it throws InvalidCastException if
			' the control found under this ID is not of the declared type.
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
	End Property

	''' <summary>
	''' The cast target is the interface GalveTor.UI.IThemeButton, so any control class in the
	''' markup that implements it satisfies the cast.
	''' </summary>
	Public ReadOnly Property RecruitingCurrentOpeningsSearchButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsSearchButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsFilterButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsFilterButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	''' <summary>
	''' DateLabel is a Literal while DateLabel1 is a FieldSortControl under a different ID, so
	''' swapping the two accessors makes the cast fail.
	''' </summary>
	Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property DateFilter() As BaseClasses.Web.UI.WebControls.DateFieldValueFilterControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "DateFilter"), BaseClasses.Web.UI.WebControls.DateFieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property TitleLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "TitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property TitleFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "TitleFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	''' <summary>
	''' The drop-down has its own ID apart from TitleFilter, so it is found directly rather than
	''' through the filter control.
	''' </summary>
	Public ReadOnly Property TitleFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "TitleFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsNewButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsNewButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsEditButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsEditButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsDeleteButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDeleteButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsExportButton() As GalveTor.UI.IThemeButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsExportButton"), GalveTor.UI.IThemeButton)
		End Get
	End Property

	''' <summary>
	''' Pagination is reached only through the GalveTor.UI.IPagination interface, so nothing here
	''' depends on the concrete pager class.
	''' </summary>
	Public ReadOnly Property RecruitingCurrentOpeningsPagination() As GalveTor.UI.IPagination
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsPagination"), GalveTor.UI.IPagination)
		End Get
	End Property

	Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "DateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' TitleLabel1 is the sortable column header, a different control and type from the TitleLabel
	''' literal.
	''' </summary>
	Public ReadOnly Property TitleLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "TitleLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' The lookup key "ExplantionsLabel" is compared as written, so it must stay identical to the
	''' ID in the markup.
	''' </summary>
	Public ReadOnly Property ExplantionsLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "ExplantionsLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property
		
#End Region

#Region "Section 3: Do not modify this section."

	''' <summary>
	''' Returns the corresponding RecruitingCurrentOpeningsRecord object for the selected
	''' record in the RecruitingCurrentOpeningsTableControl control.
	''' </summary>
	''' <param name="readWrite">Pass True if you will use this record to make changes to database values,
	''' otherwise, pass False.</param>
	Public Shadows Function GetSelectedRecord(ByVal readWrite as Boolean) As RecruitingCurrentOpeningsRecord
	
		' Shadows hides the base member of the same name, so a caller holding a base-typed
		' reference reaches the base version, not this typed one.
		Dim recControl As RecruitingCurrentOpeningsTableControlRecordControl = Me.GetSelectedRecordControl()
		' When no row is selected, Nothing is returned and readWrite is never used.
		If recControl Is Nothing Then
			Return Nothing
		End If
		' readWrite is passed unchanged to the row control, which decides whether the record it
		' returns is one that can be edited.
		Return recControl.GetRecord(readWrite)
	End Function
	
	''' <summary>
	'''  This method provides access to the record-level control for the
	'''  selected row within the RecruitingCurrentOpeningsTableControl control. 
	''' </summary> 
	Public Function GetSelectedRecordControl() As RecruitingCurrentOpeningsTableControlRecordControl
		' The base table control decides which row counts as selected; this method only narrows
		' its result.
		Dim rec As IRecordComponent = Me.GetSelectedRecordComponent()
		If rec Is Nothing Then
			Return Nothing
		End If
		' This throws InvalidCastException if the selected component is not a row control of this
		' table's type.
		Return DirectCast(rec, RecruitingCurrentOpeningsTableControlRecordControl)
	End Function

	''' <summary>
	'''  This method provides access to all currently instantiated 
	'''  record-level controls contained within this table control. 
	''' </summary> 
	Public Function GetRecordControls() As RecruitingCurrentOpeningsTableControlRecordControl()
		' The row components come back in the helper's order, and the loop keeps that order, so
		' index n in the result is the nth component returned.
		Dim recControls As IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
		' Visual Basic array bounds are upper indexes, so three components give recordControls(2)
		' with slots 0 to 2. Zero components give an upper bound of -1, which is an empty array,
		' and the loop below then runs no times.
		Dim recordControls(recControls.Length - 1) As RecruitingCurrentOpeningsTableControlRecordControl
		For index As Integer = 0 To recControls.Length - 1
			recordControls(index) = DirectCast(recControls(index), RecruitingCurrentOpeningsTableControlRecordControl)
		Next
			
		Return recordControls
	End Function

	''' <summary>
	'''  This property provides direct access to the page on which this control 
	'''  is contained, typed as BasePage.
	''' </summary>
	Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Overloads with the same signature hides the base Page property by signature. This
			' typed version throws InvalidCastException if the hosting page does not derive from
			' BaseClasses.Web.UI.BasePage.
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

#End Region

End Class
End Namespace
