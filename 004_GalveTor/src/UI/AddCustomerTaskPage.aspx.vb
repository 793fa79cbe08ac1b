' Declares the server-control fields of a page for adding a customer task, plus a constructor that
' runs an empty hook-up method. The ASP.NET page framework binds the fields to server controls
' with matching IDs. The class holds no other state and adds no logic to BaseApplicationPage.
' TaskID is shown as a literal, while every other task field is an input with its own validators.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI

#End Region

Namespace UI

    ''' <summary>
    ''' Inherits BaseApplicationPage; the only members this class adds are the control fields and
    ''' the hook-up pair below.
    ''' </summary>
    Public Class AddCustomerTaskPage
        Inherits BaseApplicationPage

#Region "Controls"

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CustomerTaskDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerTaskDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' TaskID is a FieldValueLiteral with no validators, so the identifier is displayed and not
        ''' typed in on this page.
        ''' </summary>
        Protected TaskID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TaskDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' TaskDate is a text box with the full set of five validators and an FvDsHyperLink
        ''' companion. This is the same grouping ResponseRequiredDate uses on the corrective action
        ''' entry page.
        ''' </summary>
        Protected TaskDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected TaskDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected TaskDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected TaskDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected TaskDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected TaskDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected TaskDateFvDsHyperLink As FvDsHyperLink
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CustomerCode is a drop-down, so it has four validators rather than five (no
        ''' maximum-length check), plus an FvLlsHyperLink companion.
        ''' </summary>
        Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CustomerCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerCodeFvLlsHyperLink As FvLlsHyperLink
        Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The four remaining text-box fields each repeat the five-validator pattern. Each
        ''' validator's name must match its control ID for the framework to assign it.
        ''' </summary>
        Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected TaskDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected TaskDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected TaskDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected TaskDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected TaskDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerContact As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CustomerContactRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerContactTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerContactFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerContactRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerContactCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected SalesRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SalesRepresentative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SalesRepresentativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SalesRepresentativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SalesRepresentativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SalesRepresentativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SalesRepresentativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' Record control from the namespace named after this page. ShowCustomerTaskPage declares a
        ''' field with the same short type name from its own namespace.
        ''' </summary>
        Protected CustomerTaskRecordControl As GalveTor.UI.Controls.AddCustomerTaskPage.CustomerTaskRecordControl
        ''' <summary>
        ''' Save and Cancel buttons; this class wires no click handlers to them.
        ''' </summary>
        Protected SaveButton As ThemeButton
        Protected CancelButton As ThemeButton
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

        ''' <summary>
        ''' Empty, so construction attaches nothing. Anything added here would run before the
        ''' control fields are assigned.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Runs AddSpecialEventHookUps once per page instance, from the constructor.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

    End Class
End Namespace
