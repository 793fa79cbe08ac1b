' Declares the server controls of a form for changing one corrective-action record and gives typed
' access to the request's profile and to the application object. As on
' AddCorrectiveActionByCustomerPage, each protected field gets the markup control with the same
' ID, and the fields form column groups of label, value control and validators. This page has
' twenty-two groups, ten more than the add page, and it turns ActivatingDate and Status from
' display literals into validated text boxes. Type is the only group here without validators.
' Construction calls the base constructor and then AddSpecialEventHookUps, and
' IRequiresSessionState gives the page read-write session access.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Data.Common
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.BLL


Namespace UI

    #Region "Class EditCorrectiveActionPage"

    '<summary>
    ' Page class for the CorrectiveAction Edit page. This page contains a single record that may be edited. 
    '</summary>
    Public Class EditCorrectiveActionPage
        Inherits GalveTor.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState


        #Region "Protected Members"

        ''' <summary>
        ''' Head1, ScrollCoordinates, PageSettings and the dialog icon and title belong to no column
        ''' group and carry no validators.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CorrectiveActionDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CorrectiveActionDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CARNo has no counterpart on the add page. It is a text box with all five validators:
        ''' required, max length, field value, record-control custom and custom.
        ''' </summary>
        Protected CARNoLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CARNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CARNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CARNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CARNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CARNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CARNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CategoryID and ActionType are the two drop-downs on this page. Each has four validators
        ''' and no TextBoxMaxLengthValidator, while every one of the nineteen text-box groups has
        ''' that validator.
        ''' </summary>
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' CategoryIDFvLlsHyperLink is declared with the CategoryID group here, as on the add page.
        ''' </summary>
        Protected CategoryIDFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink
        Protected ActionTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ActionType As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected ActionTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ActionTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ActionTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ActionTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' Type is a FieldValueLiteral with no validators, so this page shows it but does not let
        ''' the user change it. The add page treats it the same way.
        ''' </summary>
        Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Type As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SubjectOfCARLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SubjectOfCAR As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SubjectOfCARRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SubjectOfCARTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SubjectOfCARFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SubjectOfCARRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SubjectOfCARCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected PriorityLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Priority has no counterpart on the add page. Its group uses the full text-box validator
        ''' set.
        ''' </summary>
        Protected Priority As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected PriorityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected PriorityTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected PriorityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected PriorityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected PriorityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ActivatingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ActivatingDate is a literal on the add page but a validated text box here, so a value
        ''' set when the record was created can be changed on this page. Its FvDsHyperLink makes it
        ''' one of four dates here with such a link, with ResponseRequiredDate, ResponseDate and
        ''' ClosingDate.
        ''' </summary>
        Protected ActivatingDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ActivatingDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ActivatingDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ActivatingDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ActivatingDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ActivatingDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ActivatingDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected ResponseRequiredDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ResponseRequiredDate has the same control, validators and hyperlink as on the add page.
        ''' Its field name must keep matching the markup ID on both pages.
        ''' </summary>
        Protected ResponseRequiredDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ResponseRequiredDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ResponseRequiredDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ResponseRequiredDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ResponseRequiredDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ResponseRequiredDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ResponseRequiredDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected PartNoLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' PartNo, Originator and OriginatorsCompany below are text-box groups shared with the add
        ''' page, with the same five validators each.
        ''' </summary>
        Protected PartNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected PartNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected PartNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected PartNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected PartNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected PartNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected OriginatorLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Originator As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected OriginatorRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected OriginatorTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected OriginatorFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected OriginatorRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected OriginatorCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected OriginatorsCompanyLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected OriginatorsCompany As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected OriginatorsCompanyRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected OriginatorsCompanyTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected OriginatorsCompanyFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected OriginatorsCompanyRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected OriginatorsCompanyCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected AssignedToLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' AssignedTo has no counterpart on the add page. From here on, the page mixes shared
        ''' groups with groups found only on this page.
        ''' </summary>
        Protected AssignedTo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected AssignedToRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected AssignedToTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected AssignedToFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected AssignedToRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected AssignedToCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ConcernDetailsLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ConcernDetails and InspectionReportNo are shared with the add page and declared with the
        ''' same types there.
        ''' </summary>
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
        Protected RecipientNameLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' RecipientName begins the run of groups found only on this page: RecipientName,
        ''' ResponseDate, RootCause, CorrectiveActionFieldValue, Review, ResponsibleManager and
        ''' ClosingDate. Each is a text box with all five validators.
        ''' </summary>
        Protected RecipientName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected RecipientNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected RecipientNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected RecipientNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected RecipientNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected RecipientNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ResponseDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ResponseDate is a validated date text box with its own FvDsHyperLink, declared in the
        ''' same way as ResponseRequiredDate.
        ''' </summary>
        Protected ResponseDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ResponseDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ResponseDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ResponseDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ResponseDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ResponseDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ResponseDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected RootCauseLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected RootCause As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected RootCauseRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected RootCauseTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected RootCauseFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected RootCauseRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected RootCauseCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CorrectiveActionFieldValueLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CorrectiveActionFieldValue follows the same naming pattern as the other groups. Its
        ''' label and each of its validators carry the full prefix, so markup IDs must use that
        ''' prefix exactly.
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
        Protected ResponsibleManager As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ResponsibleManagerRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ResponsibleManagerTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ResponsibleManagerFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ResponsibleManagerRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ResponsibleManagerCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ClosingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ClosingDate is the last of the four date groups with a FvDsHyperLink.
        ''' </summary>
        Protected ClosingDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ClosingDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ClosingDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ClosingDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ClosingDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ClosingDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ClosingDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Status is a literal without validators on the add page but a text box with the full
        ''' validator set here, so it is entered and checked only on this page.
        ''' </summary>
        Protected Status As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected StatusRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected StatusTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected StatusFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected StatusRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected StatusCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' This field's type comes from a namespace named after this page, not the
        ''' CorrectiveActionRecordControl class the add page uses, so the two pages cannot share one
        ''' record-control declaration.
        ''' </summary>
        Protected CorrectiveActionRecordControl As GalveTor.UI.Controls.EditCorrectiveActionPage.CorrectiveActionRecordControl
        ''' <summary>
        ''' SaveButton and CancelButton use the same ThemeButton type as on the add page, and no
        ''' handler is attached to them in this class.
        ''' </summary>
        Protected SaveButton As GalveTor.UI.ThemeButton
        Protected CancelButton As GalveTor.UI.ThemeButton
        Protected PageFooter As GalveTor.UI.Footer
        ''' <summary>
        ''' ValidationSummary1 is the page-level summary control for the validators declared above.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

        #End Region

        ''' <summary>
        ''' Overloads hides an inherited Profile member of the same signature, and returns the
        ''' context profile typed as DefaultProfile. CType raises InvalidCastException for a profile
        ''' of another type and returns Nothing when Context.Profile is Nothing.
        ''' </summary>
        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property 'Profile

        ''' <summary>
        ''' Returns the running HttpApplication typed as ASP.global_asax, the class compiled from
        ''' Global.asax. Any other application type raises InvalidCastException rather than
        ''' returning Nothing.
        ''' </summary>
        Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                Return CType(Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property 'ApplicationInstance


        '<summary>
        ' Constructor for the page.
        ' </summary>
        Public Sub New()
            ' VB requires the base constructor call to come first, so BaseApplicationPage is set
            ' up before AddSpecialEventHookUps runs.
            MyBase.New()
            ' This runs during construction, before ASP.NET builds the control tree, so every
            ' protected control field is still Nothing here. Handlers added in
            ' AddSpecialEventHookUps can attach only to the page itself, not to child controls
            ' such as SaveButton.
            Me.AddSpecialEventHookUps()

        End Sub


        '<summary>
        ' Add special event hookups if necessary
        ' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub
    End Class

    #End Region
End Namespace
