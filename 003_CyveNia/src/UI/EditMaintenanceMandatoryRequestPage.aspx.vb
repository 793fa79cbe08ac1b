' Declares the server-side controls of the page for changing an existing maintenance mandatory
' request. It has the same form and breakdown table as the add page, plus a RequestID and a Status
' display. RequestID, CustomerCode, ProductCode, EquipmentCode, RequestDate and Status are
' FieldValueLiteral displays with no validators. The title, type, serial number, requester,
' priority and detail fields stay editable and keep their validators. ASP.NET assigns each
' Protected field the server control with the same ID when it builds the page, and the class adds
' only a constructor hook and two typed context accessors.
#Region "Imports statements"

Option Strict On
Imports System
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls
Imports CyveNia.Business

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils

#End Region

  
Namespace UI

  
''' <summary>
''' Implementing the memberless IRequiresSessionState interface gives the page read-write session
''' state, so ASP.NET handles requests from one session to this page one at a time.
''' </summary>
Public Class EditMaintenanceMandatoryRequestPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState
#Region "Controls"

    
Protected Head1 As System.Web.UI.HtmlControls.HtmlHead

    
Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    
Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    
Protected MaintenanceMandatoryRequestDialogIcon As BaseClasses.Web.UI.WebControls.Image

    
Protected MaintenanceMandatoryRequestDialogTitle As BaseClasses.Web.UI.WebControls.Literal

    
Protected RequestIDLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' RequestID appears only on this page, not on the add page, and as a FieldValueLiteral it offers
''' no input.
''' </summary>
Protected RequestID As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
Protected RequestTitleLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected RequestTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected RequestTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected RequestTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected RequestTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected RequestTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected RequestTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected TypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected TypeCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
Protected TypeCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected TypeCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected TypeCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected TypeCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected TypeCodeFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink

    
Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' Unlike the add page, CustomerCode, ProductCode and EquipmentCode are literals here, with no
''' validators declared for them.
''' </summary>
Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
Protected EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected EquipmentCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' SerialNo keeps the full validator set of the add page: required, max-length, field-value,
''' record-level custom and plain custom.
''' </summary>
Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected SerialNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected SerialNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected SerialNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected SerialNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected SerialNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected RequestDateLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' RequestDate is a literal here and has no FvDsHyperLink, unlike the text box on the add page.
''' </summary>
Protected RequestDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
Protected RequestByLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected RequestBy As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected RequestByRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected RequestByTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected RequestByFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected RequestByRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected RequestByCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected PriorityLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected Priority As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
Protected PriorityRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected PriorityFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected PriorityRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected PriorityCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected RequestDetailLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected RequestDetail As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected RequestDetailRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected RequestDetailTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected RequestDetailFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected RequestDetailRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected RequestDetailCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' Status is declared only on this page and only as a FieldValueLiteral, so this class offers no
''' input for it.
''' </summary>
Protected Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    
''' <summary>
''' The type comes from CyveNia.UI.Controls.EditMaintenanceMandatoryRequestPage, so it is distinct
''' from the add page's record control of the same name.
''' </summary>
Protected MaintenanceMandatoryRequestRecordControl As CyveNia.UI.Controls.EditMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestRecordControl

    
Protected MaintenanceMandatoryRequestBreakdownTableIcon As BaseClasses.Web.UI.WebControls.Image

    
Protected MaintenanceMandatoryRequestBreakdownTableTitle As BaseClasses.Web.UI.WebControls.Literal

    
Protected MaintenanceMandatoryRequestBreakdownTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    
Protected MaintenanceMandatoryRequestBreakdownTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    
Protected MaintenanceMandatoryRequestBreakdownAddButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestBreakdownDeleteButton As GalveTor.UI.ThemeButton

    
Protected BreakdownCodeLabel1 As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' As on the add page, only the explanation header of the breakdown table is a FieldSortControl;
''' BreakdownCodeLabel1 is a plain Literal.
''' </summary>
Protected ExplanationLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected ExplanationLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected MaintenanceMandatoryRequestBreakdownTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    
Protected MaintenanceMandatoryRequestBreakdownTableControl As CyveNia.UI.Controls.EditMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestBreakdownTableControl

    
Protected SaveButton As GalveTor.UI.ThemeButton

    
Protected CancelButton As GalveTor.UI.ThemeButton

    
Protected PageFooter As CyveNia.UI.Footer

    
Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    
Protected Form1 As System.Web.UI.HtmlControls.HtmlForm

    
Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


#End Region

  
#Region "Event Handler"

    
''' <summary>
''' Runs before ASP.NET builds the control tree, so the control fields are still Nothing during
''' AddSpecialEventHookUps.
''' </summary>
Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    
''' <summary>
''' Holds only a comment, so the constructor call has no effect.
''' </summary>
Public Sub AddSpecialEventHookUps()

        ' Call the Add method for self-wiring events.
    End Sub

#End Region

  
#Region "Page Properties"

    
Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType returns Nothing if Context.Profile is Nothing, and throws InvalidCastException
            ' if the profile is not a DefaultProfile; nothing is cached between calls.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    
Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' The cast throws InvalidCastException unless the running application object is the
            ' type compiled from Global.asax.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

  
End Class
  
End Namespace
