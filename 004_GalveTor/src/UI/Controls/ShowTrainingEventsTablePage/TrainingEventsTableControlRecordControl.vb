' Gives one row of the training events table typed access to its field display controls and to the
' record behind it. Each property finds a FieldValueLiteral by fixed ID, searching again on every
' read. GetRecord narrows the inherited GetRecordData result to TrainingEventsRecord, and it is
' the last step of the table control's selected-record path.
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls
Imports BaseClasses.Data
Imports System.Web.UI
Imports System
Imports BaseClasses

Namespace UI.Controls.ShowTrainingEventsTablePage

' Record control for each row of the TrainingEventsTableControl on the ShowTrainingEventsTable page.
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<PersistChildren(True), ToolboxData("<{0}:TrainingEventsTableControlRecordControl runat=server></{0}:TrainingEventsTableControlRecordControl>")> _
Public Class TrainingEventsTableControlRecordControl
    Inherits BaseApplicationRecordControl

	''' <summary>
	''' The hook runs after the base constructor has finished, once per row instance.
	''' </summary>
	Public Sub New()
		MyBase.New()

		Me.AddSpecialEventHookUps()

	End Sub

	''' <summary>
	''' Public hook for extra wiring; its body runs on every call, whether from the constructor or
	''' from outside.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub


#Region "Helper Properties"

	''' <summary>
	''' The search starts at this row control, so every row resolves the same ID starting from
	''' itself.
	''' </summary>
	Public ReadOnly Property [EventNo]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			' The result is not cached; a Nothing result stays Nothing through CType, and a
			' control of another type throws InvalidCastException.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [EventTitle]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EventTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [CourseCode]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [CourseName]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CourseName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [TypeDescription]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [Category]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Category"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [RefStandard]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefStandard"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [RefAudit]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefAudit"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [InstructorName]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InstructorName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	''' <summary>
	''' Dates and costs are shown through the same FieldValueLiteral type as the text fields, and
	''' these properties do no formatting of their own.
	''' </summary>
	Public ReadOnly Property [ScheduledStartDate]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [ScheduledEndDate]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ScheduledEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [ActualStartDate]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [ActualEndDate]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [Status]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [BudgetCost]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BudgetCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property [ActualCost]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActualCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property


#End Region

#Region "Helper Functions"

	''' <summary>
	''' Overloads with the same parameter list hides the base member by signature; readWrite is
	''' passed unchanged to the inherited GetRecordData.
	''' </summary>
	Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.TrainingEventsRecord
		Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
		' No record yields Nothing, which the table's GetSelectedRecord then returns to its own
		' caller.
		If rec Is Nothing Then
			Return Nothing
		End If
		' Cast without a type test, so a record of another type throws InvalidCastException.
		Return CType(rec, GalveTor.Business.TrainingEventsRecord)
	End Function

#End Region

#Region "Helper Variables"

	''' <summary>
	''' Typed page access: the cast throws if the hosting page is not a BasePage, and base-typed
	''' references still see the base Page property.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

#End Region

End Class
End Namespace
