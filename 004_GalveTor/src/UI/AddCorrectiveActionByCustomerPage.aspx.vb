' Declares the server controls of a corrective-action entry form and gives the page typed access
' to the request's profile and to the application object. ASP.NET assigns each protected field the
' markup control whose ID matches its name, so renaming a field or a control ID without the other
' leaves that field Nothing. Fields come in column groups: a label literal, a value control and,
' for values the user enters, a set of validators. Construction runs the base page constructor and
' then AddSpecialEventHookUps, and IRequiresSessionState gives the page read-write session access.
Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Common
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.BLL


Namespace UI

    #Region "Class AddCorrectiveActionByCustomerPage"

    '<summary>
    ' Page class for the CorrectiveAction Add page. This page contains a single record that may be added to the CorrectiveAction table. 
    '</summary>
    Public Class AddCorrectiveActionByCustomerPage
        Inherits GalveTor.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        #Region "Protected Members"

        ''' <summary>
        ''' Head1, ScrollCoordinates and PageSettings belong to no column group and carry no
        ''' validators.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CorrectiveActionDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CorrectiveActionDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Type is a FieldValueLiteral with no validators, so this page only displays it and the
        ''' user cannot enter it.
        ''' </summary>
        Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Type As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ActionTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ActionType is a drop-down, so its group has required, field-value, record-control custom
        ''' and custom validators but no TextBoxMaxLengthValidator. Each of the seven text-box
        ''' groups below adds that validator as a fifth.
        ''' </summary>
        Protected ActionType As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected ActionTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ActionTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ActionTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ActionTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected OriginatorsCompanyLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected OriginatorsCompany As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected OriginatorsCompanyRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected OriginatorsCompanyTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected OriginatorsCompanyFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected OriginatorsCompanyRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected OriginatorsCompanyCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected OriginatorLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Originator As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected OriginatorRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected OriginatorTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected OriginatorFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected OriginatorRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected OriginatorCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CategoryID is the second drop-down and has the same four validators as ActionType.
        ''' CategoryIDFvLlsHyperLink is declared with its group.
        ''' </summary>
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink
        Protected SubjectOfCARLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SubjectOfCAR As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SubjectOfCARRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SubjectOfCARTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SubjectOfCARFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SubjectOfCARRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SubjectOfCARCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ActivatingDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ActivatingDate is a literal with no validators, so this page shows the date without
        ''' taking it as input. EditCorrectiveActionPage declares the same field as a validated text
        ''' box with a date hyperlink.
        ''' </summary>
        Protected ActivatingDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ResponseRequiredDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ResponseRequiredDate is the only date the user enters on this page, and it is the only
        ''' one with a FvDsHyperLink here.
        ''' </summary>
        Protected ResponseRequiredDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ResponseRequiredDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ResponseRequiredDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ResponseRequiredDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ResponseRequiredDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ResponseRequiredDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ResponseRequiredDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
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
        ''' <summary>
        ''' Status, like Type and ActivatingDate, is a literal with no validators, so a status is
        ''' shown but not typed in on this form.
        ''' </summary>
        Protected Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' The record control's type sits in a namespace named after this page, so this page and
        ''' EditCorrectiveActionPage bind different CorrectiveActionRecordControl classes. The field
        ''' type must stay compatible with the class the markup uses.
        ''' </summary>
        Protected CorrectiveActionRecordControl As GalveTor.UI.Controls.AddCorrectiveActionByCustomerPage.CorrectiveActionRecordControl
        Protected SaveButton As GalveTor.UI.ThemeButton
        Protected CancelButton As GalveTor.UI.ThemeButton
        Protected PageFooter As GalveTor.UI.Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

        #End Region

        '<summary>
        ' Constructor for the page.
        ' </summary>
        Public Sub New()
            ' VB requires the base constructor call to come first, so BaseApplicationPage is set
            ' up before AddSpecialEventHookUps runs.
            MyBase.New()
            ' This runs during construction, before ASP.NET builds the control tree, so every
            ' protected control field is still Nothing at this point. Only handlers on the page
            ' object itself can be attached here.
            Me.AddSpecialEventHookUps()

        End Sub


        '<summary>
        ' Add special event hookups if necessary.
        ' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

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
        ''' Global.asax, so page code can use its members without casting at each call. Any other
        ''' application type raises InvalidCastException.
        ''' </summary>
        Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                Return CType(Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property 'ApplicationInstance
    End Class

    #End Region
End Namespace
