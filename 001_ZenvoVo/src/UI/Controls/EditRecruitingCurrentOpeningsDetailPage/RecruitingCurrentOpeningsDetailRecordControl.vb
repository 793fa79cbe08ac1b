' Edits a single current-openings detail record. Each read-only property looks up a child control
' by ID with MiscUtils.FindControlRecursively on every read and casts it to the expected type,
' giving typed access to markup controls without stored fields. Six fields (ID1, JobCode,
' Reference, RecruiterCode, DepartmentCode, JobDescription) each get a label, a text box and five
' validators, plus a dialog icon and title. GetRecord narrows the base class's record data to
' RecruitingCurrentOpeningsDetailRecord, and Page narrows the host page to BasePage.
#Region "Imports statements"

Option Strict On
' Imports for standard ASP.NET namespaces
Imports System


' Imports using Iron Speed Designer standard namespaces
Imports BaseClasses.Utils
' Imports using Iron Speed Designer namespaces that are specific to this application
Imports ZenvoVo.Business

Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI.Controls.EditRecruitingCurrentOpeningsDetailPage

	''' <summary>
	''' PersistChildren(true) keeps nested markup as child controls, which the recursive lookups in
	''' this class rely on. ToolboxData supplies the tag written when the control is dropped onto a
	''' page.
	''' </summary>
	<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsDetailRecordControl runat=server></{0}:RecruitingCurrentOpeningsDetailRecordControl>"),  _
	 System.Web.UI.PersistChildren(true), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class RecruitingCurrentOpeningsDetailRecordControl
		Inherits BaseApplicationRecordControl
	
#Region "Base class contructor"

        ''' <summary>
        ''' The parameterless base constructor runs implicitly before this body.
        ''' AddSpecialEventHookUps is called here so any handlers it adds are attached before the
        ''' control enters the page lifecycle.
        ''' </summary>
        Public Sub New()

  
            Me.AddSpecialEventHookUps()

        End Sub

#End Region


#Region "Support for special events."

	''' <summary>
	''' Empty hook called from the constructor, the place to attach event handlers. It runs before
	''' child controls from the markup have been added, so the lookup properties below would return
	''' Nothing if used here.
	''' </summary>
	Public Sub AddSpecialEventHookUps
	

	End Sub

#End Region


#Region "Descendant event enablers"


#End Region

    ' This is where you put your custom code.

#Region "Control Properties"

''' <summary>
''' Like every property in this region, it searches the control tree on each read, so store the
''' result in a local when using it several times in one method. If no control has this ID the
''' result is Nothing. If a control with this ID has an incompatible type, CType throws
''' InvalidCastException.
''' </summary>
Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
End Property
''' <summary>
''' Found by ID in the same way as the icon. Code that sets the dialog heading at run time would go
''' through this literal.
''' </summary>
Public ReadOnly Property RecruitingCurrentOpeningsDetailDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' The ID field's caption is looked up as IDLabel, while its box and validators use ID1. Renaming a
''' control in the markup means changing the matching string here, because the link is the ID text
''' alone.
''' </summary>
Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' The editable box for the ID1 field. Reading its value before the child controls exist gives a
''' NullReferenceException, since the lookup returns Nothing.
''' </summary>
Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' These five ID1 validators are found separately by ID. Exposing them lets code change a message
''' or disable one without searching the tree itself.
''' </summary>
Public ReadOnly Property ID1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
''' <summary>
''' A separate lookup for ID1's length check. Its limit comes from the markup, not from this class.
''' </summary>
Public ReadOnly Property ID1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property ID1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
''' <summary>
''' The record-level and plain custom validators for ID1 are distinct controls with their own IDs.
''' Each is fetched independently, so one can be removed from the markup while the other's property
''' still works.
''' </summary>
Public ReadOnly Property ID1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property ID1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' JobCode follows the same pattern as ID1: a label, a text box and five validators, each found by
''' its own ID.
''' </summary>
Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' A FieldValueTextBox holds the JobCode value being edited. A changed control ID in the markup
''' makes this return Nothing instead of failing at compile time.
''' </summary>
Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' Validator lookups for JobCode, one per validator type, mirror those for ID1.
''' </summary>
Public ReadOnly Property JobCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
Public ReadOnly Property JobCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property JobCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
Public ReadOnly Property JobCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property JobCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' The Reference group has the same label, text box and five-validator shape as the groups before
''' it.
''' </summary>
Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' Text box for the Reference value, found on each read like the rest.
''' </summary>
Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' Reference's validators are located by their own IDs, each built from the field name plus the
''' validator kind.
''' </summary>
Public ReadOnly Property ReferenceRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
Public ReadOnly Property ReferenceTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property ReferenceFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
Public ReadOnly Property ReferenceRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property ReferenceCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "ReferenceCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' RecruiterCode group: label, text box and five validators, looked up individually.
''' </summary>
Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' Text box holding the recruiter code being edited.
''' </summary>
Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' RecruiterCode validators, one property per validator type.
''' </summary>
Public ReadOnly Property RecruiterCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
Public ReadOnly Property RecruiterCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property RecruiterCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
Public ReadOnly Property RecruiterCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property RecruiterCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' DepartmentCode group, built in the same way as the other fields.
''' </summary>
Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' Text box holding the department code being edited.
''' </summary>
Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' DepartmentCode validators, each found by its ID.
''' </summary>
Public ReadOnly Property DepartmentCodeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
Public ReadOnly Property DepartmentCodeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property DepartmentCodeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
Public ReadOnly Property DepartmentCodeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property DepartmentCodeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "DepartmentCodeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

''' <summary>
''' JobDescription is the last field group: a label, a text box and five validators.
''' </summary>
Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
End Property
''' <summary>
''' Text box holding the job description being edited.
''' </summary>
Public ReadOnly Property JobDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
End Property
''' <summary>
''' JobDescription validators, found individually by ID.
''' </summary>
Public ReadOnly Property JobDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
End Property
Public ReadOnly Property JobDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
End Property
Public ReadOnly Property JobDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
End Property
Public ReadOnly Property JobDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
End Property
Public ReadOnly Property JobDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
        Return CType(MiscUtils.FindControlRecursively(Me, "JobDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
End Property

#End Region

    ''' <summary>
    ''' Overloads lets this typed version sit beside the base class's members named GetRecord. It
    ''' passes readWrite unchanged to GetRecordData and casts what comes back. DirectCast requires
    ''' the object to be a RecruitingCurrentOpeningsDetailRecord or a subclass; any other record
    ''' type throws InvalidCastException rather than returning Nothing.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite as Boolean) As RecruitingCurrentOpeningsDetailRecord
    
    
        Dim record As BaseClasses.IRecord = GetRecordData(readWrite )
        ' DirectCast of Nothing would also yield Nothing. The early return just makes the
        ' no-record case explicit.
        If record Is Nothing Then
            Return Nothing
        End If
    
        Return DirectCast(record, RecruitingCurrentOpeningsDetailRecord)
	End Function
   
''' <summary>
''' Shadows hides the inherited Page with a version typed as BasePage. It takes effect when the
''' caller's reference is typed as this class, not the base. The DirectCast throws if the control
''' sits on a page that does not derive from BasePage.
''' </summary>
Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
        Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
End Property

End Class


End Namespace
