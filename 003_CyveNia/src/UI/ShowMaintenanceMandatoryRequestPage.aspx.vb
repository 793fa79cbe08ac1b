' Declares the code-behind class for a read-only page that shows a maintenance mandatory request
' record, a breakdown table below it with a total count and one sortable column, and a single OK
' button. As on the add-customer page, the class has no logic of its own. Its fields bind to
' markup controls by ID, two properties give typed access to the profile and application objects,
' and the constructor calls an empty hook method.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports CyveNia.BusinessLogicLayer

#End Region

  
Namespace UI

#Region "Section 1: Do not modify this section."

Public Class ShowMaintenanceMandatoryRequestPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState


#Region "Control variables"

    
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        
        Protected ScrollCoordinates As ScrollCoordinates
    
        Protected PageSettings As BasePageSettings
    
        Protected MaintenanceMandatoryRequestDialogIcon As Image
    
        Protected MaintenanceMandatoryRequestDialogTitle As Literal
        
        ''' <summary>
        ''' Values are shown in FieldValueLiteral controls rather than inputs, so this page declares
        ''' no per-field validators.
        ''' </summary>
        Protected RequestIDLabel As Literal
        Protected RequestID As FieldValueLiteral
        
        Protected RequestTitleLabel As Literal
        Protected RequestTitle As FieldValueLiteral
        
        Protected TypeCodeLabel As Literal
        Protected TypeCode As FieldValueLiteral
        
        Protected CustomerCodeLabel As Literal
        Protected CustomerCode As FieldValueLiteral
        
        Protected ProductCodeLabel As Literal
        Protected ProductCode As FieldValueLiteral
        
        Protected EquipmentCodeLabel As Literal
        Protected EquipmentCode As FieldValueLiteral
        
        Protected SerialNoLabel As Literal
        Protected SerialNo As FieldValueLiteral
        
        Protected RequestDateLabel As Literal
        Protected RequestDate As FieldValueLiteral
        
        Protected RequestByLabel As Literal
        Protected RequestBy As FieldValueLiteral
        
        Protected PriorityLabel As Literal
        Protected Priority As FieldValueLiteral
        
        Protected RequestDetailLabel As Literal
        Protected RequestDetail As FieldValueLiteral
        
        Protected StatusLabel As Literal
        Protected Status As FieldValueLiteral
        
        Protected MaintenanceMandatoryRequestRecordControl As CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestRecordControl
    
        Protected MaintenanceMandatoryRequestBreakdownTableIcon As Image
        
        Protected MaintenanceMandatoryRequestBreakdownTableTitle As Literal
        
        Protected MaintenanceMandatoryRequestBreakdownTotalItems As PagingControl
        
        Protected MaintenanceMandatoryRequestBreakdownTotalItemsLabel As Label
        
        ''' <summary>
        ''' Only the Explanation column has a sort control with a LinkButton. BreakdownCodeLabel1 is
        ''' a plain Literal header, so the breakdown code column has no sort header.
        ''' </summary>
        Protected BreakdownCodeLabel1 As Literal
        
        Protected ExplanationLabel As FieldSortControl
        Protected ExplanationLabelButton As LinkButton
        
        Protected MaintenanceMandatoryRequestBreakdownTableControlRecordRepeater0 As RecordRepeater
        Protected MaintenanceMandatoryRequestBreakdownTableControl As CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestBreakdownTableControl
        
        Protected OKButton As ThemeButton
        
        Protected PageFooter As Footer
        
        Protected ValidationSummary1 As ValidationSummary
        
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
        
#End Region


    ''' <summary>
    ''' Same cast as on the add-customer page: it throws InvalidCastException if the configured
    ''' profile class is not DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,ASP.global_asax)
        End Get
    End Property


    ''' <summary>
    ''' Declared after the control fields here, but the order of members has no effect. Construction
    ''' still happens before any control field is assigned.
    ''' </summary>
    Public Sub New()
    
        Me.AddSpecialEventHookUps()
    
    End Sub

    ''' <summary>
    ''' Empty hook; any code placed here runs during construction, while every control field is
    ''' still Nothing.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    
    End Sub

End Class
    
#End Region

  
End Namespace
