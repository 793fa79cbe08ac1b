' Gives typed access to the controls of one row in a position table. The row holds a selection
' radio button, a PositionID drop-down, StartDate and EndDate text boxes, and a Note text box.
' Each field's validators and link controls are found by the field ID plus a fixed suffix,
' searched again on every read. GetRecord narrows the base record data to an
' EmployeePositionRecord. Page narrows the host page to BasePage. The parent table reaches a row's
' record through this row's GetRecord.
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
''' ToolboxData writes the row tag with {0} replaced by the tag prefix. PersistChildren(True) keeps
''' the nested child markup that the ID lookups search.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EmployeePositionTableControlRecordControl runat=server></{0}:EmployeePositionTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class EmployeePositionTableControlRecordControl
	Inherits BaseApplicationRecordControl

 	
	''' <summary>
	''' AddSpecialEventHookUps runs during construction, once per row instance.
	''' </summary>
	Public Sub New() 

	    Me.AddSpecialEventHookUps()
		
	End Sub

	
	''' <summary>
	''' Anything attached here runs before the control has a page or child controls, so it must not
	''' read Page or the lookup properties.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub


''' <summary>
''' The search repeats on every access. Nothing comes back as Nothing, and a control with this ID
''' but a different type throws InvalidCastException.
''' </summary>
Public ReadOnly Property  EmployeePositionRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
End Property

''' <summary>
''' PositionID is a drop-down, so its set has no TextBoxMaxLengthValidator. Only four validators and
''' an FvLlsHyperLink are looked up for it.
''' </summary>
Public ReadOnly Property  PositionID() As BaseClasses.Web.UI.WebControls.FieldValueDropDown 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionID"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
    End Get
End Property

Public ReadOnly Property  PositionIDRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  PositionIDFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  PositionIDRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  PositionIDCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' FvLlsHyperLink is an unqualified type resolved through the imports or the enclosing namespace;
''' it is the drop-down's link, not the date fields' FvDsHyperLink.
''' </summary>
Public ReadOnly Property  PositionIDFvLlsHyperLink() As FvLlsHyperLink 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDFvLlsHyperLink"), FvLlsHyperLink)
    End Get
End Property

''' <summary>
''' StartDate's set is found by "StartDate" plus fixed suffixes: five validators and an
''' FvDsHyperLink. Renaming the field in markup requires renaming all of these strings.
''' </summary>
Public ReadOnly Property  StartDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  StartDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  StartDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  StartDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  StartDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  StartDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' This is the same FvDsHyperLink type used by EndDate; only the ID prefix tells them apart.
''' </summary>
Public ReadOnly Property  StartDateFvDsHyperLink() As FvDsHyperLink 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateFvDsHyperLink"), FvDsHyperLink)
    End Get
End Property

''' <summary>
''' EndDate mirrors StartDate: a text box, the same five validator suffixes and an FvDsHyperLink.
''' </summary>
Public ReadOnly Property  EndDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  EndDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  EndDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  EndDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  EndDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  EndDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

Public ReadOnly Property  EndDateFvDsHyperLink() As FvDsHyperLink 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateFvDsHyperLink"), FvDsHyperLink)
    End Get
End Property

''' <summary>
''' Note carries the five text-box validators but no hyperlink companion.
''' </summary>
Public ReadOnly Property  Note() As BaseClasses.Web.UI.WebControls.FieldValueTextBox 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Note"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property

Public ReadOnly Property  NoteRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property

Public ReadOnly Property  NoteTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property

Public ReadOnly Property  NoteFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property

Public ReadOnly Property  NoteRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property

Public ReadOnly Property  NoteCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator 
    Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' Shadows means only callers holding this concrete type get the typed record; calls made through a
''' base reference reach the base member.
''' </summary>
Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeePositionRecord
    Dim r As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
    ' No record data from the base gives Nothing instead of a cast.
    If r Is Nothing Then
       Return Nothing
    End If
    ' DirectCast throws InvalidCastException if the record is not an EmployeePositionRecord.
    Return DirectCast(r, GalveTor.Business.EmployeePositionRecord)
 End Function 


''' <summary>
''' DirectCast throws if the host page is not a BasePage, and it returns Nothing when there is no
''' page.
''' </summary>
Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
        Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
End Property

End Class

#End Region


End Namespace
