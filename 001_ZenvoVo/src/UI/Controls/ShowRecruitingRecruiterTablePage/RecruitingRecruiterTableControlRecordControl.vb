' Represents one row of the recruiter table control. Its properties locate the row's edit and view
' image buttons, its selection radio button and the literals showing code, name and notes. They do
' this by searching the control tree recursively for fixed IDs. GetRecord casts the row's bound
' data to a RecruitingRecruiterRecord, and Page is retyped to the base page class.
Option Strict On

Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls.ShowRecruitingRecruiterTablePage

Namespace UI.Controls.ShowRecruitingRecruiterTablePage


#Region "RecruitingRecruiterTableControlRecordControl Class"


	<System.Web.UI.PersistChildren(True)> _
	<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	<System.Web.UI.ToolboxData("<{0}:RecruitingRecruiterTableControlRecordControl runat=server></{0}:RecruitingRecruiterTableControlRecordControl>")> _
	Public Class RecruitingRecruiterTableControlRecordControl
		Inherits BaseApplicationRecordControl

#Region "Constructor"

		Public Sub New()
			' Runs the hook-up method during construction, so anything it wires is attached before
			' the control enters the page lifecycle.
			AddSpecialEventHookUps()
		End Sub

#End Region

#Region "Event Handlers"

		Public Sub AddSpecialEventHookUps()
		End Sub

#End Region

#Region "Helper Properties"

		Public ReadOnly Property RecruitingRecruiterRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
			Get
				' The search runs on every access with no caching. These IDs must match the markup
				' IDs, and if a control of another type is found, CType throws an
				' InvalidCastException.
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		Public ReadOnly Property RecruitingRecruiterRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		Public ReadOnly Property RecruitingRecruiterRecordRowSelection() As TableControlRadioButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterRecordRowSelection"), TableControlRadioButton)
			End Get
		End Property

		Public ReadOnly Property RecruiterCode() As FieldValueLiteral
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), FieldValueLiteral)
			End Get
		End Property

		Public ReadOnly Property RecruiterName() As FieldValueLiteral
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterName"), FieldValueLiteral)
			End Get
		End Property

		Public ReadOnly Property Notes() As FieldValueLiteral
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), FieldValueLiteral)
			End Get
		End Property

#End Region

#Region "Helper Functions"

		Public Function GetRecord(ByVal readWrite As Boolean) As RecruitingRecruiterRecord

			' readWrite is passed straight to GetRecordData, and the cast throws if the bound data
			' is a different record type.
			Dim r As RecruitingRecruiterRecord = CType(Me.GetRecordData(readWrite), RecruitingRecruiterRecord)
			' A missing record yields Nothing, so callers must check the result before using it.
			If (r Is Nothing) Then
				Return Nothing
			Else
				Return r
			End If
		End Function

#End Region

#Region "Properties"

		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
				' Shadows rather than overrides, so code holding this control through its base
				' type still gets the base Page property.
				Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property

#End Region

	End Class

#End Region

End Namespace
