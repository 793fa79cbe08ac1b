' Represents one row of the issue-action table. Its properties find the row's editing controls by
' ID through a recursive search of the row: the date and description text boxes, their required,
' maximum-length, field-value and custom validators, and an FvDsHyperLink. GetRecord converts the
' base control's record data into an IssueActionRecord. The table control's GetSelectedRecord
' reaches the selected row's record through GetRecord. The class declares no fields, so each
' lookup goes back to the control tree.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI

Imports SeldeTia.Business
Imports SeldeTia.Data
Imports BaseClasses
Imports BaseClasses.Utils

Namespace UI.Controls.ShowIssuePage

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:IssueActionTableControlRecordControl runat=server></{0}:IssueActionTableControlRecordControl>")> _
    Public Class IssueActionTableControlRecordControl
        Inherits BaseApplicationRecordControl
        ''' <summary>
        ''' AddSpecialEventHookUps has an empty body, so the constructor adds no handlers beyond
        ''' those of the base class.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Each control property searches again on every access rather than caching the control.
        ''' The CType throws InvalidCastException when a control with the requested ID has a
        ''' different type.
        ''' </summary>
        Public ReadOnly Property ActionDate() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDate"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The date text box has five companion validators, one per property from here on:
        ''' required, maximum length, field value, record-level custom and plain custom. The
        ''' description text box below has the same set.
        ''' </summary>
        Public ReadOnly Property ActionDateRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDateTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDateFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDateRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDateCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The control with this ID must be a GalveTor.UI.FvDsHyperLink for the cast to succeed.
        ''' </summary>
        Public ReadOnly Property ActionDateFvDsHyperLink() As GalveTor.UI.FvDsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDateFvDsHyperLink"), GalveTor.UI.FvDsHyperLink)
            End Get
        End Property

        ''' <summary>
        ''' The description properties follow the same lookup pattern as the date properties, with
        ''' IDs built from ActionDescription.
        ''' </summary>
        Public ReadOnly Property ActionDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ActionDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' readWrite goes straight to GetRecordData. A Nothing result is returned as Nothing
        ''' without a cast, and a record that is not an IssueActionRecord makes the CType throw
        ''' InvalidCastException.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As SeldeTia.Business.IssueActionRecord
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            Return CType(record, SeldeTia.Business.IssueActionRecord)
        End Function

        ''' <summary>
        ''' Shadows the base Page with one typed as BasePage. A page that is not a BasePage makes
        ''' the CType throw, and callers that use a base-class reference get the base Page instead.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class
End Namespace
