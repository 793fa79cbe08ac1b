' Represents one row of the employee experience table on the add-employee page and gives typed
' access to that row's controls. The row holds a selection radio button and four input boxes,
' Date11, Date21, Experiance and Explanation3, and each box has its own five validators: required,
' max length, field value, record-level custom and plain custom. Only Date11 and Date21 also carry
' an FvDsHyperLink. GetRecord converts the data bound to the row into an EmployeeExperianceRecord.
' Every accessor finds its control by a literal ID at call time and casts it with CType, so a
' missing control comes back as Nothing and a control of another type raises InvalidCastException.
#Region "Imports statements"

Imports System
Imports System.Web.UI
Imports System.ComponentModel.Design

Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

#End Region

' This namespace is referred to by classes in both the UI and the Business layer.
Namespace UI.Controls.AddEmployeePage

#Region "Class GalveTor.UI.Controls.AddEmployeePage.EmployeeExperianceTableControlRecordControl"

''' <summary>
''' ToolboxData supplies the tag inserted when the control is dropped from the toolbox, with {0}
''' replaced by the registered tag prefix, and PersistChildren(True) keeps child controls as nested
''' markup inside that tag, which is where the lookups below find them.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True), _
 ToolboxData("<{0}:EmployeeExperianceTableControlRecordControl runat=server></{0}:EmployeeExperianceTableControlRecordControl>")> _
Public Class EmployeeExperianceTableControlRecordControl
        Inherits BaseApplicationRecordControl
    
	Public Sub New()
		' The constructor calls AddSpecialEventHookUps, so any handlers wired inside that method
		' are attached once, when each row control is created.
		AddSpecialEventHookUps()
	End Sub
	
#Region "Event Handlers"
	
    Public Sub AddSpecialEventHookUps()
	End Sub

#End Region

#Region "Convenience methods to provide easy access to objects webcontrols contained in this control"
	
	Public ReadOnly Property EmployeeExperianceRecordRowSelection() As TableControlRadioButton 
		Get
			' Returned as TableControlRadioButton; if a control with this ID has any other type,
			' the cast throws instead of returning Nothing.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceRecordRowSelection"), TableControlRadioButton)
		End Get
	End Property
		
	Public ReadOnly Property Date11() As FieldValueTextBox
		Get
			' Date11 is the input box, and the validator and hyperlink accessors that follow use
			' IDs that start with Date11. Renaming the box in markup therefore means renaming each
			' of those IDs, both in markup and in these strings, or those lookups stop matching.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), FieldValueTextBox)
		End Get
	End Property
		
	Public ReadOnly Property Date11RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date11TextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11TextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date11FieldValueValidator() As FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FieldValueValidator"), FieldValueValidator)
		End Get
	End Property
		
	''' <summary>
	''' Each field has two separate custom validators, a RecordControlCustomValidator and a
	''' BaseClasses CustomValidator, under distinct IDs, so markup must keep both IDs for both
	''' accessors to resolve.
	''' </summary>
	Public ReadOnly Property Date11RecordControlCustomValidator() As RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RecordControlCustomValidator"), RecordControlCustomValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date11CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property
		
	''' <summary>
	''' Only the two date fields expose an FvDsHyperLink; Experiance and Explanation3 have no such
	''' accessor.
	''' </summary>
	Public ReadOnly Property Date11FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
		End Get
	End Property
		
	''' <summary>
	''' Date21 repeats Date11's full set (box, five validators and hyperlink) under IDs that start
	''' with Date21.
	''' </summary>
	Public ReadOnly Property Date21() As FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), FieldValueTextBox)
		End Get
	End Property
		
	Public ReadOnly Property Date21RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date21TextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21TextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date21FieldValueValidator() As FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FieldValueValidator"), FieldValueValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date21RecordControlCustomValidator() As RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21RecordControlCustomValidator"), RecordControlCustomValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date21CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property
		
	Public ReadOnly Property Date21FvDsHyperLink() As GalveTor.UI.FvDsHyperLink
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21FvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
		End Get
	End Property
		
	''' <summary>
	''' The ID keeps the spelling Experiance; correcting it here or in markup alone breaks the match
	''' between the two.
	''' </summary>
	Public ReadOnly Property Experiance() As FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), FieldValueTextBox)
		End Get
	End Property
		
	Public ReadOnly Property ExperianceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property
		
	Public ReadOnly Property ExperianceTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
		End Get
	End Property
		
	Public ReadOnly Property ExperianceFieldValueValidator() As FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceFieldValueValidator"), FieldValueValidator)
		End Get
	End Property
		
	Public ReadOnly Property ExperianceRecordControlCustomValidator() As RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceRecordControlCustomValidator"), RecordControlCustomValidator)
		End Get
	End Property
		
	Public ReadOnly Property ExperianceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property
		
	''' <summary>
	''' Explanation3 follows the same pattern as Experiance: a box and five validators, with no
	''' hyperlink.
	''' </summary>
	Public ReadOnly Property Explanation3() As FieldValueTextBox
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3"), FieldValueTextBox)
		End Get
	End Property
		
	Public ReadOnly Property Explanation3RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
		End Get
	End Property
		
	Public ReadOnly Property Explanation3TextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3TextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
		End Get
	End Property
		
	Public ReadOnly Property Explanation3FieldValueValidator() As FieldValueValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3FieldValueValidator"), FieldValueValidator)
		End Get
	End Property
		
	Public ReadOnly Property Explanation3RecordControlCustomValidator() As RecordControlCustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3RecordControlCustomValidator"), RecordControlCustomValidator)
		End Get
	End Property
		
	Public ReadOnly Property Explanation3CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
		End Get
	End Property
		
	
	Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord
		' GetRecordData comes from the base record control and receives readWrite unchanged, so
		' the caller chooses whether the returned record is editable.
		Dim recordData As IRecord = Me.GetRecordData(readWrite)
		' When no data is bound, the method returns Nothing instead of attempting a cast.
		If recordData Is Nothing Then
			Return Nothing
		End If
		' If the bound data is a different record type, CType raises InvalidCastException here.
		Return CType(recordData, GalveTor.Business.EmployeeExperianceRecord)
	End Function
		
#End Region

#Region "Helper properties"
	
		Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
			Get
			' Shadows replaces Page only for callers that hold this exact type; the cast throws
			' when the hosting page is not a BasePage.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
			End Get
		End Property
		
#End Region

End Class

#End Region

End Namespace
