' Declares the server-control fields of a page for entering a new corrective action against a
' supplier, plus a constructor that runs a hook-up method. The page gets its request handling from
' BaseApplicationPage, and this class adds no logic beyond the field declarations. The ASP.NET
' page framework assigns each protected field from the server control whose ID equals the field
' name, so renaming a field or its control without the other leaves the field Nothing. Most input
' fields come as a label, an input control and a set of validators, while a few fields are shown
' read-only.
#Region "Imports statements"

Imports System
Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI

#End Region

Namespace UI

    ''' <summary>
    ''' Inherits BaseApplicationPage, so page lifecycle handling comes from that base, and the
    ''' Controls region below is the only state this class adds.
    ''' </summary>
    Public Class AddCorrectiveActionToSupplierPage
        Inherits BaseApplicationPage

#Region "Controls"

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        ''' <summary>
        ''' Icon and title of the dialog heading; neither takes input.
        ''' </summary>
        Protected CorrectiveActionDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CorrectiveActionDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Bracketed because Type is a Visual Basic keyword. It is a FieldValueLiteral, so its
        ''' value is displayed rather than entered on this page, and it has no validators.
        ''' </summary>
        Protected [Type] As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ActionTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ActionType is a drop-down, so unlike the text-box fields it has no
        ''' TextBoxMaxLengthValidator. Its four validators cover the required selection, the
        ''' field-value check and two custom-validation hooks.
        ''' </summary>
        Protected ActionType As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected ActionTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ActionTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ActionTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ActionTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CARNoLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each text-box field below follows the same five-validator pattern: required, maximum
        ''' length, field value, record-control custom and plain custom. A new text-box field needs
        ''' all five declared with matching names, because a validator field with no control of the
        ''' same ID stays Nothing.
        ''' </summary>
        Protected CARNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CARNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CARNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CARNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CARNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CARNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Second drop-down field; like ActionType it carries no maximum-length validator.
        ''' </summary>
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' Link control grouped with CategoryID; the FvLlsHyperLink type resolves through the
        ''' GalveTor.UI import.
        ''' </summary>
        Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
        Protected OriginatorLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Originator As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected OriginatorRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected OriginatorTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected OriginatorFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected OriginatorRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected OriginatorCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected AssignedToLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected AssignedTo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected AssignedToRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected AssignedToTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected AssignedToFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected AssignedToRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected AssignedToCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected SubjectOfCARLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SubjectOfCAR As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SubjectOfCARRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SubjectOfCARTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SubjectOfCARFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SubjectOfCARRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SubjectOfCARCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected PriorityLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Priority As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected PriorityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected PriorityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected PriorityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected PriorityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected PriorityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ActivatingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ActivatingDate is a literal with no validators, as are Type and Status, so its value is
        ''' displayed rather than typed in here.
        ''' </summary>
        Protected ActivatingDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ResponseRequiredDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ResponseRequiredDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ResponseRequiredDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ResponseRequiredDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ResponseRequiredDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ResponseRequiredDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ResponseRequiredDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FvDsHyperLink paired with the ResponseRequiredDate text box. It follows the same label,
        ''' input, validators and link grouping as CategoryID.
        ''' </summary>
        Protected ResponseRequiredDateFvDsHyperLink As FvDsHyperLink
        Protected PartNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected PartNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected PartNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected PartNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected PartNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected PartNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected PartNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ConcernDetailsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ConcernDetails As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ConcernDetailsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ConcernDetailsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ConcernDetailsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ConcernDetailsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ConcernDetailsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected InspectionReportNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected InspectionReportNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected InspectionReportNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected InspectionReportNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected InspectionReportNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected InspectionReportNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected InspectionReportNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' Typed to the record control in the namespace named after this page.
        ''' ShowCorrectiveActionPage uses a different class with the same short name, so the two
        ''' types are not interchangeable.
        ''' </summary>
        Protected CorrectiveActionRecordControl As GalveTor.UI.Controls.AddCorrectiveActionToSupplierPage.CorrectiveActionRecordControl
        ''' <summary>
        ''' Save and Cancel are ThemeButton instances, and this class attaches no handlers to them.
        ''' </summary>
        Protected SaveButton As ThemeButton
        Protected CancelButton As ThemeButton
        Protected PageFooter As Footer
        ''' <summary>
        ''' Collects the messages raised by the validators declared above.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

        ''' <summary>
        ''' Has an empty body, so it attaches no event handlers. Any code added here runs from the
        ''' constructor, before the page framework has assigned the control fields, which are still
        ''' Nothing at that point.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' Calls AddSpecialEventHookUps during construction, so that method runs once per page
        ''' instance, ahead of the page lifecycle.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

    End Class
End Namespace
