' Holds the server-control fields for an edit form that matches the Add page field for field,
' except that RecruitingCurrentOpeningsDetailRecordControl is typed from the
' Controls.EditRecruitingCurrentOpeningsDetailPage namespace. ASP.NET sets each Protected field to
' the page control with the same ID, so if a field name and a control ID differ, that field stays
' Nothing. The six editable values each have a caption Literal, a FieldValueTextBox and five
' validators, and Save and Cancel are the only buttons. Construction runs the base constructor and
' then AddSpecialEventHookUps.
Namespace UI
Partial Public Class EditRecruitingCurrentOpeningsDetailPage
        Inherits BaseApplicationPage

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected RecruitingCurrentOpeningsDetailDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingCurrentOpeningsDetailDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected IDLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' ID1 and the five ID1-prefixed validators that follow belong together, and IDLabel is the
    ''' caption beside them.
    ''' </summary>
    Protected ID1 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' All six fields list their validators in the same order: required, max length, field value,
    ''' record-control custom, then custom. A validator added to one field should use the same name
    ''' pattern so that field names and control IDs stay aligned.
    ''' </summary>
    Protected ID1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ID1TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ID1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ID1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ID1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Reference As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ReferenceRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ReferenceTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ReferenceFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ReferenceRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ReferenceCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected RecruiterCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected RecruiterCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected RecruiterCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected RecruiterCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected RecruiterCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DepartmentCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected DepartmentCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected DepartmentCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected DepartmentCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected DepartmentCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected DepartmentCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected JobDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected JobDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected JobDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected JobDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected JobDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Global qualification selects the record control from the Edit namespace. This field type
    ''' must stay in step with the control placed under this ID, because the Add and Show pages use
    ''' types with the same simple name.
    ''' </summary>
    Protected RecruitingCurrentOpeningsDetailRecordControl As Global.ZenvoVo.UI.Controls.EditRecruitingCurrentOpeningsDetailPage.RecruitingCurrentOpeningsDetailRecordControl
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Control Methods"

    ''' <summary>
    ''' New chains to the BaseApplicationPage constructor before any event wiring, so the base state
    ''' exists when AddSpecialEventHookUps runs.
    ''' </summary>
    Sub New()
    
        MyBase.New()
        Me.AddSpecialEventHookUps()
    
    End Sub
    
    ''' <summary>
    ''' Runs once per instance, from New, before any ASP.NET page event, so handlers wired here also
    ''' see Init.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
        ' WARNING: DO NOT MODIFY the contents of this method with the code editor.
        
    End Sub
    
#End Region

End Class
End Namespace
