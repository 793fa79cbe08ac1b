' Declares the server-control fields of a page that displays one corrective action, plus a
' constructor that runs an empty hook-up method. Most fields are read-only literals, but
' ConcernDetails, RootCause, CorrectiveActionFieldValue and Review are text boxes, each carrying
' the five-validator set. The page framework assigns each field from the server control whose ID
' matches its name. The class adds no behavior to BaseApplicationPage beyond this.
#Region "Imports statements"

Imports System
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI

#End Region

Namespace UI

    ''' <summary>
    ''' Reuses the CorrectiveActionDialog icon and title field names of the entry page, but as a
    ''' separate class its fields bind only to controls on its own page.
    ''' </summary>
    Public Class ShowCorrectiveActionPage
        Inherits BaseApplicationPage

#Region "Controls"

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CorrectiveActionDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CorrectiveActionDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected CARNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CARNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ActionTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ActionType As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Bracketed because Type is a Visual Basic keyword.
        ''' </summary>
        Protected [Type] As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SubjectOfCARLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SubjectOfCAR As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected PriorityLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Priority As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ActivatingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ActivatingDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ResponseRequiredDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ResponseRequiredDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected PartNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected PartNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected OriginatorLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Originator As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected OriginatorsCompanyLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' OriginatorsCompany is declared on this page but not on the entry page, so it appears
        ''' here as a literal with no matching input there.
        ''' </summary>
        Protected OriginatorsCompany As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected AssignedToLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected AssignedTo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected InspectionReportNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected InspectionReportNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ConcernDetailsLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' One of the four text-box fields on this page. Each has required, maximum-length,
        ''' field-value, record-control custom and plain custom validators. Changing one of them to
        ''' a literal means removing its five validator fields too.
        ''' </summary>
        Protected ConcernDetails As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ConcernDetailsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ConcernDetailsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ConcernDetailsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ConcernDetailsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ConcernDetailsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected RecipientNameLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' RecipientName and ResponseDate are literals with no validators.
        ''' </summary>
        Protected RecipientName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ResponseDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ResponseDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected RootCauseLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected RootCause As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected RootCauseRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected RootCauseTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected RootCauseFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected RootCauseRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected RootCauseCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CorrectiveActionFieldValueLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Its label and all five validators carry the CorrectiveActionFieldValue prefix, so
        ''' renaming this control means renaming six companion fields as well.
        ''' </summary>
        Protected CorrectiveActionFieldValue As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CorrectiveActionFieldValueRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CorrectiveActionFieldValueTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CorrectiveActionFieldValueFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CorrectiveActionFieldValueRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CorrectiveActionFieldValueCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ReviewLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Review As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ReviewRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ReviewTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ReviewFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ReviewRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ReviewCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ResponsibleManagerLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ResponsibleManager, ClosingDate and Status are literals.
        ''' </summary>
        Protected ResponsibleManager As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ClosingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ClosingDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' Typed to the record control in the ShowCorrectiveActionPage namespace, a different class
        ''' from the entry page's record control with the same short name.
        ''' </summary>
        Protected CorrectiveActionRecordControl As GalveTor.UI.Controls.ShowCorrectiveActionPage.CorrectiveActionRecordControl
        ''' <summary>
        ''' A single OK button takes the place of the entry page's Save and Cancel pair, and this
        ''' class attaches no handler to it.
        ''' </summary>
        Protected OKButton As ThemeButton
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

        ''' <summary>
        ''' Empty body; handlers added here would run in the constructor, before the control fields
        ''' are assigned.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Calls the hook-up method once as the page object is created.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

    End Class
End Namespace
