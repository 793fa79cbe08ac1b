#Region "Using statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI.WebControls
Imports GalveTor.UI.Controls


#End Region

Namespace UI

Public Class AddSupplierTaskPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Control Declarations"

    ''' <summary>
    ''' Head control.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' ScrollCoordinates control.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    ''' <summary>
    ''' PageSettings control.
    ''' </summary>
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    ''' <summary>
    ''' SupplierTaskDialogIcon control.
    ''' </summary>
    Protected SupplierTaskDialogIcon As BaseClasses.Web.UI.WebControls.Image
    ''' <summary>
    ''' SupplierTaskDialogTitle control.
    ''' </summary>
    Protected SupplierTaskDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' TaskIDLabel control.
    ''' </summary>
    Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' TaskID control.
    ''' </summary>
    Protected TaskID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' TaskDateLabel control.
    ''' </summary>
    Protected TaskDateLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' TaskDate control.
    ''' </summary>
    Protected TaskDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' TaskDateRequiredFieldValidator control.
    ''' </summary>
    Protected TaskDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' TaskDateTextBoxMaxLengthValidator control.
    ''' </summary>
    Protected TaskDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    ''' <summary>
    ''' TaskDateFieldValueValidator control.
    ''' </summary>
    Protected TaskDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' TaskDateRecordControlCustomValidator control.
    ''' </summary>
    Protected TaskDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' TaskDateCustomValidator control.
    ''' </summary>
    Protected TaskDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' TaskDateFvDsHyperLink control.
    ''' </summary>
    Protected TaskDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
    ''' <summary>
    ''' SupplierCodeLabel control.
    ''' </summary>
    Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierCode control.
    ''' </summary>
    Protected SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    ''' <summary>
    ''' SupplierCodeRequiredFieldValidator control.
    ''' </summary>
    Protected SupplierCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' SupplierCodeFieldValueValidator control.
    ''' </summary>
    Protected SupplierCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' SupplierCodeRecordControlCustomValidator control.
    ''' </summary>
    Protected SupplierCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' SupplierCodeCustomValidator control.
    ''' </summary>
    Protected SupplierCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' SupplierCodeFvLlsHyperLink control.
    ''' </summary>
    Protected SupplierCodeFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink
    ''' <summary>
    ''' TaskDescriptionLabel control.
    ''' </summary>
    Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' TaskDescription control.
    ''' </summary>
    Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' TaskDescriptionRequiredFieldValidator control.
    ''' </summary>
    Protected TaskDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' TaskDescriptionTextBoxMaxLengthValidator control.
    ''' </summary>
    Protected TaskDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    ''' <summary>
    ''' TaskDescriptionFieldValueValidator control.
    ''' </summary>
    Protected TaskDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' TaskDescriptionRecordControlCustomValidator control.
    ''' </summary>
    Protected TaskDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' TaskDescriptionCustomValidator control.
    ''' </summary>
    Protected TaskDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' SupplierContactLabel control.
    ''' </summary>
    Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierContact control.
    ''' </summary>
    Protected SupplierContact As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' SupplierContactRequiredFieldValidator control.
    ''' </summary>
    Protected SupplierContactRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' SupplierContactTextBoxMaxLengthValidator control.
    ''' </summary>
    Protected SupplierContactTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    ''' <summary>
    ''' SupplierContactFieldValueValidator control.
    ''' </summary>
    Protected SupplierContactFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' SupplierContactRecordControlCustomValidator control.
    ''' </summary>
    Protected SupplierContactRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' SupplierContactCustomValidator control.
    ''' </summary>
    Protected SupplierContactCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' PurchasingRepresentativeLabel control.
    ''' </summary>
    Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' PurchasingRepresentative control.
    ''' </summary>
    Protected PurchasingRepresentative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' PurchasingRepresentativeRequiredFieldValidator control.
    ''' </summary>
    Protected PurchasingRepresentativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' PurchasingRepresentativeTextBoxMaxLengthValidator control.
    ''' </summary>
    Protected PurchasingRepresentativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    ''' <summary>
    ''' PurchasingRepresentativeFieldValueValidator control.
    ''' </summary>
    Protected PurchasingRepresentativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' PurchasingRepresentativeRecordControlCustomValidator control.
    ''' </summary>
    Protected PurchasingRepresentativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' PurchasingRepresentativeCustomValidator control.
    ''' </summary>
    Protected PurchasingRepresentativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' ExplanationsLabel control.
    ''' </summary>
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Explanations control.
    ''' </summary>
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' ExplanationsRequiredFieldValidator control.
    ''' </summary>
    Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    ''' <summary>
    ''' ExplanationsTextBoxMaxLengthValidator control.
    ''' </summary>
    Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    ''' <summary>
    ''' ExplanationsFieldValueValidator control.
    ''' </summary>
    Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' ExplanationsRecordControlCustomValidator control.
    ''' </summary>
    Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    ''' <summary>
    ''' ExplanationsCustomValidator control.
    ''' </summary>
    Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' SupplierTaskRecordControl control.
    ''' </summary>
    Protected SupplierTaskRecordControl As GalveTor.UI.Controls.AddSupplierTaskPage.SupplierTaskRecordControl
    ''' <summary>
    ''' SaveButton control.
    ''' </summary>
    Protected SaveButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' CancelButton control.
    ''' </summary>
    Protected CancelButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' PageFooter control.
    ''' </summary>
    Protected PageFooter As GalveTor.UI.Footer
    ''' <summary>
    ''' ValidationSummary1 control.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Form1 control.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    ''' <summary>
    ''' Body1 control.
    ''' </summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Page Properties"

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

End Class

End Namespace
