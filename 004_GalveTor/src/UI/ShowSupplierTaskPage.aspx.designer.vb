#Region "Using statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI.WebControls
Imports GalveTor.UI.Controls


#End Region

Namespace UI

Public Class ShowSupplierTaskPage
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
    Protected TaskDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' SupplierCodeLabel control.
    ''' </summary>
    Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierCode control.
    ''' </summary>
    Protected SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' TaskDescriptionLabel control.
    ''' </summary>
    Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' TaskDescription control.
    ''' </summary>
    Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' SupplierContactLabel control.
    ''' </summary>
    Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierContact control.
    ''' </summary>
    Protected SupplierContact As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' PurchasingRepresentativeLabel control.
    ''' </summary>
    Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' PurchasingRepresentative control.
    ''' </summary>
    Protected PurchasingRepresentative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' ExplanationsLabel control.
    ''' </summary>
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Explanations control.
    ''' </summary>
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' SupplierTaskRecordControl control.
    ''' </summary>
    Protected SupplierTaskRecordControl As GalveTor.UI.Controls.ShowSupplierTaskPage.SupplierTaskRecordControl
    ''' <summary>
    ''' OKButton control.
    ''' </summary>
    Protected OKButton As GalveTor.UI.ThemeButton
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

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class

End Namespace
