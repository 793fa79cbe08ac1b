' A user control that shows and edits one education row on the applicant edit page. Most of its
' members are read-only properties that look up a child control by ID at each access and cast it
' to the expected type, so they hold no references between calls. The controls come in groups:
' each of Date11, Date2, Education and Explanation has a text box and several validators, and the
' two date fields also have a hyperlink. GetRecord turns the base class's record data into an
' ApplicantEducationRecord, and Page narrows the hosting page to BasePage.
Option Strict On
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls

Imports ZenvoVo.Business

Namespace UI.Controls.EditApplicantPage_TR
'
' The ApplicantEducationTableControlRecordControl is an .ascx user control that is used to display/edit a single row from the 
' Applicant_Education table, in the context of the EditApplicantPage page.
'
' 
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
<ToolboxData("<{0}:ApplicantEducationTableControlRecordControl runat=server></{0}:ApplicantEducationTableControlRecordControl>")> _
<PersistChildren(True)> _
Public Class ApplicantEducationTableControlRecordControl
	Inherits BaseApplicationRecordControl

#Region "Constructors"

	''' <summary>
	''' Runs AddSpecialEventHookUps during construction, before the control is added to any page, so
	''' code placed there cannot yet reach the page or the child controls.
	''' </summary>
	Public Sub New()
		AddSpecialEventHookUps()
	End Sub

#End Region

#Region "Public Methods"

	''' <summary>
	''' Called once, from the constructor; its body is empty, so constructing the control wires
	''' nothing up.
	''' </summary>
	Public Sub AddSpecialEventHookUps()

	End Sub

#End Region
#Region "Shortcut properties"
	''' <summary>
	''' Each access searches again from this control by the ID string and casts the result. Nothing
	''' is cached, so repeated use in a loop repeats the search. If the ID is not found, CType
	''' returns Nothing. If a control of another type has that ID, the cast throws
	''' InvalidCastException.
	''' </summary>
	Public ReadOnly Property ApplicantEducationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)            
		End Get
	End Property

	''' <summary>
	''' The radio button that selects this row within the table; like every shortcut here, it
	''' depends on the ID in the markup matching this string exactly.
	''' </summary>
	Public ReadOnly Property ApplicantEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)            
		End Get
	End Property

	''' <summary>
	''' First of the Date11 group: the text box, then its required, max-length, field-value and two
	''' custom validators, and a hyperlink. Renaming an ID in the markup means changing the matching
	''' string here.
	''' </summary>
	Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)            
		End Get
	End Property

	''' <summary>
	''' Each validator of a field is a separate lookup, so a missing validator returns Nothing for
	''' that property alone and does not affect the others.
	''' </summary>
	Public ReadOnly Property Date11RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)            
		End Get
	End Property

	Public ReadOnly Property Date11TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)            
		End Get
	End Property

	Public ReadOnly Property Date11FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)            
		End Get
	End Property

	Public ReadOnly Property Date11RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)            
		End Get
	End Property

	Public ReadOnly Property Date11CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)            
		End Get
	End Property

	''' <summary>
	''' Only the two date fields, Date11 and Date2, have a hyperlink in this group; Education and
	''' Explanation have none.
	''' </summary>
	Public ReadOnly Property Date11FvDsHyperLink() As FvDsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FvDsHyperLink"), FvDsHyperLink)            
		End Get
	End Property

	''' <summary>
	''' Date2 repeats the Date11 set of text box, validators and hyperlink under its own IDs.
	''' </summary>
	Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)            
		End Get
	End Property

	Public ReadOnly Property Date2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)            
		End Get
	End Property

	Public ReadOnly Property Date2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)            
		End Get
	End Property

	Public ReadOnly Property Date2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)            
		End Get
	End Property

	Public ReadOnly Property Date2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)            
		End Get
	End Property

	Public ReadOnly Property Date2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)            
		End Get
	End Property

	Public ReadOnly Property Date2FvDsHyperLink() As FvDsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FvDsHyperLink"), FvDsHyperLink)            
		End Get
	End Property

	''' <summary>
	''' Education has the text box and the same five validators as the date fields, but no
	''' hyperlink.
	''' </summary>
	Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)            
		End Get
	End Property

	Public ReadOnly Property EducationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)            
		End Get
	End Property

	Public ReadOnly Property EducationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)            
		End Get
	End Property

	Public ReadOnly Property EducationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)            
		End Get
	End Property

	Public ReadOnly Property EducationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)            
		End Get
	End Property

	Public ReadOnly Property EducationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)            
		End Get
	End Property

	''' <summary>
	''' Explanation is built the same way as Education: a text box with five validators and no
	''' hyperlink.
	''' </summary>
	Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)            
		End Get
	End Property

	Public ReadOnly Property ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)            
		End Get
	End Property

	Public ReadOnly Property ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)            
		End Get
	End Property

	Public ReadOnly Property ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)            
		End Get
	End Property

	Public ReadOnly Property ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)            
		End Get
	End Property

	Public ReadOnly Property ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)            
		End Get
	End Property




#End Region

#Region "GetRecord/SetRecord/GetData/SetData"

	''' <summary>
	''' readWrite is passed straight to GetRecordData, which supplies the record. A missing record
	''' gives Nothing. Any other record is cast to ApplicantEducationRecord, and the cast throws
	''' InvalidCastException if it is of another type.
	''' </summary>
	Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantEducationRecord
		Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
		If record Is Nothing Then
			Return Nothing
		Else
			Return CType(record, ZenvoVo.Business.ApplicantEducationRecord)
		End If
	End Function

#End Region

''' <summary>
''' Shadows hides the base Page member, so code that reaches this control through its own type gets
''' a BasePage. The cast throws if the hosting page is not a BasePage, and gives Nothing while the
''' control is not yet on a page.
''' </summary>
Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
	Get
		Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
	End Get
End Property

End Class
End Namespace
