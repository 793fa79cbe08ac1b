' Represents one row of an education table and gives typed access to the controls inside that row.
' The row holds a selection radio button and four text fields: Date1, Date2, Education and
' Explanation. Each field comes with its own set of validators, and the two date fields also have
' an FvDsHyperLink. Every accessor searches the control subtree by an ID string each time it is
' read, so these strings must match the IDs in the row's markup exactly. GetRecord narrows the
' base class's record data to an EmployeeEducationRecord, and Page narrows the hosting page to
' BasePage.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business

Namespace UI.Controls.AddEmployeePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' The ToolboxData template writes this class's tag, with {0} replaced by the registered tag
''' prefix. PersistChildren(True) makes the designer keep child controls as nested markup, which the
''' ID lookups below depend on.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:EmployeeEducationTableControlRecordControl runat=server></{0}:EmployeeEducationTableControlRecordControl>")> _
Public Class EmployeeEducationTableControlRecordControl
	Inherits BaseApplicationRecordControl

 	
	''' <summary>
	''' Every new instance runs AddSpecialEventHookUps, so handlers attached there are wired once
	''' per row control, during construction.
	''' </summary>
	Public Sub New() 

	    Me.AddSpecialEventHookUps()
		
	End Sub

	
	''' <summary>
	''' Any handler added here runs inside the constructor, before the control is part of a page, so
	''' it must not depend on Page or on child controls.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub


''' <summary>
''' Each access walks the subtree again, because nothing is cached, so repeated reads repeat the
''' search. CType passes a Nothing result through as Nothing. A control that has this ID but another
''' type throws InvalidCastException.
''' </summary>
Public ReadOnly Property  EmployeeEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
End Property

''' <summary>
''' Date1's companion controls below are found by the field ID plus a fixed suffix, for example
''' "Date1" plus "RequiredFieldValidator". Renaming the field in markup therefore means renaming all
''' seven IDs and these strings together.
''' </summary>
Public ReadOnly Property  Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' The type here is the unqualified FvDsHyperLink, which is resolved through the file's imports or
''' the enclosing namespace rather than spelled out like the other types.
''' </summary>
Public ReadOnly Property  Date1FvDsHyperLink() As FvDsHyperLink 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
    End Get
End Property

''' <summary>
''' Date2 repeats Date1's set exactly: a text box, five validators and an FvDsHyperLink, each found
''' by "Date2" plus the same suffixes.
''' </summary>
Public ReadOnly Property  Date2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  Date2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  Date2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  Date2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  Date2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  Date2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

Public ReadOnly Property  Date2FvDsHyperLink() As FvDsHyperLink 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FvDsHyperLink"), FvDsHyperLink)
    End Get
End Property

''' <summary>
''' Education has the same five validators as the date fields but no hyperlink companion, so there
''' is no EducationFvDsHyperLink to look up.
''' </summary>
Public ReadOnly Property  Education() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  EducationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  EducationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  EducationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  EducationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  EducationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' Explanation follows the same pattern as Education: a text box with five suffix-named validators
''' and no hyperlink.
''' </summary>
Public ReadOnly Property  Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' Shadows hides the base member of the same name. Only callers that hold this concrete type get
''' the typed result; a call made through a base-class reference reaches the base version instead.
''' </summary>
Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
    Dim r As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
    ' When the base returns no record data, Nothing is returned instead of being cast.
    If r Is Nothing Then
       Return Nothing
    End If
    ' DirectCast does no conversion, so it throws InvalidCastException if the base returns a
    ' record of any other type.
    Return DirectCast(r, GalveTor.Business.EmployeeEducationRecord)
 End Function 


''' <summary>
''' DirectCast passes a Nothing page through as Nothing, and it throws if the hosting page does not
''' derive from BasePage.
''' </summary>
Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
        Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
End Property

End Class

#End Region


End Namespace
