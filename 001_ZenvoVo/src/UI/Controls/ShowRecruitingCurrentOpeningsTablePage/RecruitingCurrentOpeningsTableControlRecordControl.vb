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
'''  The RecruitingCurrentOpeningsTableControlRecordControl class provides the record-level UI
'''  for the user interface of the RecruitingCurrentOpenings table. 
''' </summary>
<PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 ToolboxData("<{0}:RecruitingCurrentOpeningsTableControlRecordControl runat=server></{0}:RecruitingCurrentOpeningsTableControlRecordControl>")> _
Public Class RecruitingCurrentOpeningsTableControlRecordControl 
	Inherits BaseApplicationRecordControl

#Region " Class Constructor "

	''' <summary>
	''' Handlers added in AddSpecialEventHookUps are wired during construction, before any child
	''' controls from the markup exist.
	''' </summary>
	Public Sub New()
		' Add your own code here. 
		' It will not be modified by the code generator.
		Me.AddSpecialEventHookUps()
		
	End Sub

	''' <summary>
	''' Hook-up point for event handlers of the controls in this record-level control.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	
	End Sub

#End Region

#Region " Declarations of Child Controls for this Record "

	Public ReadOnly Property RecruitingCurrentOpeningsRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			' Each child property searches the control tree by ID on every access, so cache the
			' result in a local when using it repeatedly. DirectCast passes a Nothing result
			' through unchanged and throws InvalidCastException if the found control has another
			' type.
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property RecruitingCurrentOpeningsRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
		End Get
	End Property

	Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	''' <summary>
	''' The ID must match the markup exactly as spelled here.
	''' </summary>
	Public ReadOnly Property Explantions() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return DirectCast(MiscUtils.FindControlRecursively(Me, "Explantions"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

#End Region

#Region "Section 3: Do not modify this section."

	''' <summary>
	''' Returns the corresponding RecruitingCurrentOpeningsRecord object for this record control. 
	''' </summary>
	''' <param name="readWrite">Pass True if you will use this record to make changes to database values,
	''' otherwise, pass False.</param>
	Public Shadows Function GetRecord(ByVal readWrite As Boolean) As RecruitingCurrentOpeningsRecord
		' Shadows hides the base GetRecord, so a call through a base-typed reference does not
		' reach this method.
		Dim rec As IRecord = Me.GetRecordData(readWrite)
		If rec Is Nothing Then
			Return Nothing
		End If
		' Throws InvalidCastException if this row is bound to a record of another type.
		Return DirectCast(rec, RecruitingCurrentOpeningsRecord)
	End Function

	''' <summary>
	'''  This property provides direct access to the page on which this control 
	'''  is contained, typed as BasePage.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Throws InvalidCastException if the control is hosted on a page not derived from
			' BasePage.
			Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

#End Region

End Class

End Namespace
