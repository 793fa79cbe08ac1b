' Table-level control for the training events list, giving typed access to its child controls and
' to the record controls for its rows. Every helper property finds its child by a fixed ID, using
' a recursive search on each access, and casts the result. The ID strings in markup must therefore
' match these exactly. The selected-row path runs from the inherited GetSelectedRecordComponent,
' through GetSelectedRecordControl, to the row's own GetRecord, and each step passes Nothing on
' when nothing is selected. GetRecordControls casts all child record components into one typed
' array.
Option Strict On

Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls
Imports BaseClasses.Data
Imports System.Web.UI
Imports System

Namespace UI.Controls.ShowTrainingEventsTablePage

	''' <summary>
	''' The designer and toolbox attributes affect design-time tooling only; PersistChildren(True)
	''' marks nested content as child controls for the designer.
	''' </summary>
	<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	<  ToolboxData("<{0}:TrainingEventsTableControl runat=server></{0}:TrainingEventsTableControl>"), PersistChildren(True)> _
	Public Class TrainingEventsTableControl
		Inherits BaseApplicationTableControl

		''' <summary>
		''' AddSpecialEventHookUps runs after the base constructor has finished, once per instance.
		''' </summary>
		Public Sub New()
			MyBase.New()

			Me.AddSpecialEventHookUps()

		End Sub

		''' <summary>
		''' Public hook for extra event wiring; because it is public, any caller can run its body
		''' again after construction.
		''' </summary>
		Public Sub AddSpecialEventHookUps()
		End Sub


#Region "Helper Properties"

		Public ReadOnly Property [TrainingEventsTableIcon]() As BaseClasses.Web.UI.WebControls.Image
		  Get
				 ' Walks the control tree from this control on every access and does not cache the
				 ' result, so repeated reads inside a loop repeat the search. CType throws
				 ' InvalidCastException if the control with this ID has another type, and a
				 ' Nothing result stays Nothing.
				 Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsTableIcon"), BaseClasses.Web.UI.WebControls.Image)
			End Get
		End Property

		Public ReadOnly Property [TrainingEventsTableTitle]() As BaseClasses.Web.UI.WebControls.Literal
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property [TrainingEventsTotalItems]() As BaseClasses.Web.UI.WebControls.PagingControl
		  Get
				' The item-count display is found as a PagingControl, which is a separate lookup
				' from the TrainingEventsPagination property below.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property [TrainingEventsSearchArea]() As BaseClasses.Web.UI.WebControls.SearchTextControl
		  Get
				' The search area and TrainingEventsSearchButton are found independently, so
				' renaming one ID in markup breaks only its own property.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
			End Get
		End Property

		Public ReadOnly Property [TrainingEventsSearchButton]() As IThemeButton
		  Get
				' Cast to the IThemeButton interface instead of a concrete class, so any control
				' implementing that interface can carry this ID.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsSearchButton"), IThemeButton)
			End Get
		End Property

		''' <summary>
		''' This Literal is a different control from EventTitleLabel1 further down, which is a
		''' FieldSortControl; the numeric suffix is part of the ID and must be kept.
		''' </summary>
		Public ReadOnly Property [EventTitleLabel]() As BaseClasses.Web.UI.WebControls.Literal
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property [EventTitleFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				' The filter control and its drop-down are looked up separately, so holding one
				' reference does not give you the other.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventTitleFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [EventTitleFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventTitleFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		''' <summary>
		''' This Literal caption is distinct from CourseNameLabel further down, which is the
		''' sortable header for the same column.
		''' </summary>
		Public ReadOnly Property [CourseName1Label]() As BaseClasses.Web.UI.WebControls.Literal
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseName1Label"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property [CourseNameFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [CourseNameFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		''' <summary>
		''' Status1Label (a Literal) and StatusLabel (a FieldSortControl) are separate IDs; swapping
		''' them in markup makes both casts throw.
		''' </summary>
		Public ReadOnly Property [Status1Label]() As BaseClasses.Web.UI.WebControls.Literal
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status1Label"), BaseClasses.Web.UI.WebControls.Literal)
			End Get
		End Property

		Public ReadOnly Property [StatusFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [StatusFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		''' <summary>
		''' Like the search button, found through the IThemeButton interface.
		''' </summary>
		Public ReadOnly Property [TrainingEventsExportButton]() As IThemeButton
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsExportButton"), IThemeButton)
			End Get
		End Property

		Public ReadOnly Property [TrainingEventsPagination]() As IPagination
		  Get
				' Cast to the IPagination interface, so the concrete pager type in markup can vary
				' as long as it implements that interface.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TrainingEventsPagination"), IPagination)
			End Get
		End Property

		''' <summary>
		''' Sort headers begin here, one FieldSortControl per column; event number has a sort header
		''' but no filter among these properties.
		''' </summary>
		Public ReadOnly Property [EventNoLabel1]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventNoLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [EventTitleLabel1]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventTitleLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [CourseCodeLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [CourseNameLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		''' <summary>
		''' Type description, category and instructor name each have a sort header, a filter control
		''' and a drop-down, which means three separate tree searches per column.
		''' </summary>
		Public ReadOnly Property [TypeDescriptionLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeDescriptionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [TypeDescriptionFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeDescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [TypeDescriptionFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeDescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		Public ReadOnly Property [CategoryLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [CategoryFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [CategoryFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		''' <summary>
		''' RefStandard, RefAudit, the four date headers and the two cost headers have no matching
		''' filter property here, only sort headers.
		''' </summary>
		Public ReadOnly Property [RefStandardLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefStandardLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [RefAuditLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefAuditLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [InstructorNameLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InstructorNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [InstructorNameFilter]() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InstructorNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
			End Get
		End Property

		Public ReadOnly Property [InstructorNameFilterDropDownList]() As BaseClasses.Web.UI.WebControls.DropDownList
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InstructorNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
			End Get
		End Property

		Public ReadOnly Property [ScheduledStartDateLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledStartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [ScheduledEndDateLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledEndDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [ActualStartDateLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualStartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [ActualEndDateLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualEndDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [StatusLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [BudgetCostLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BudgetCostLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property

		Public ReadOnly Property [ActualCostLabel]() As BaseClasses.Web.UI.WebControls.FieldSortControl
		  Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualCostLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
			End Get
		End Property


#End Region

#Region "Helper Functions"

		''' <summary>
		''' Overloads with the same parameter list hides the base member by signature, so only
		''' callers holding this type get the TrainingEventsRecord result. The readWrite flag is
		''' passed unchanged to the row's GetRecord.
		''' </summary>
		Public Overloads Function GetSelectedRecord(
				 ByVal readWrite As Boolean) As  GalveTor.Business.TrainingEventsRecord

			' For example, with one row selected this returns that row's control and then its
			' record; with no selection the control is Nothing and the method returns Nothing
			' without touching any row.
			Dim recCtl As TrainingEventsTableControlRecordControl = GetSelectedRecordControl()
			If recCtl Is Nothing Then
				Return Nothing
			End If
			Return recCtl.GetRecord(readWrite)
		End Function

		Public Overloads Function GetSelectedRecordControl() As  TrainingEventsTableControlRecordControl

			' GetSelectedRecordComponent is inherited, and its result is cast without a type test,
			' so a selected component of another type throws instead of returning Nothing.
			Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
			If recComponent Is Nothing Then
				Return Nothing
			End If
			Return CType(recComponent,  TrainingEventsTableControlRecordControl)
		End Function

		Public Overloads Function GetRecordControls() As TrainingEventsTableControlRecordControl()
		' Collects the child record components first, then copies them into a typed array of the
		' same length.
		Dim recComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
		Dim _recControls() As TrainingEventsTableControlRecordControl

			' ReDim to Length - 1 gives Length slots. For example, 3 components give indices 0 to
			' 2, while 0 components give ReDim(-1), an empty array, and the loop body never runs.
			ReDim _recControls(recComponents.Length - 1)
			For I As Integer = 0 To recComponents.Length - 1
			   ' Each element is cast on its own, so a single component of another type throws and
			   ' no array is returned.
			   _recControls(I) =  CType(recComponents(I), TrainingEventsTableControlRecordControl)
			Next
			Return _recControls
		End Function

#End Region

#Region "Helper Variables"

      ''' <summary>
      ''' Shadows hides the base Page with a version typed as BasePage, but code holding a
      ''' base-typed reference still gets the base property. The cast throws if the hosting page is
      ''' not a BasePage.
      ''' </summary>
      Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
          Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
        End Get
      End Property

#End Region

	End Class

End Namespace
