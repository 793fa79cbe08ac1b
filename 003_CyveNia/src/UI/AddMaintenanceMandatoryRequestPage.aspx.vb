' Declares the server-side controls of the page for entering a new maintenance mandatory request.
' The page has a form of request fields, each with its own set of validators, then a breakdown
' table with add and delete buttons, then Save and Cancel buttons. When ASP.NET builds the page,
' it assigns each Protected field below the server control with the same ID, so every field is
' Nothing until then. Beyond the fields, the class adds only a constructor hook and two typed
' accessors for the current request's profile and application object.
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
''' IRequiresSessionState is a marker interface with no members; implementing it makes ASP.NET give
''' this page read-write session state, which also means concurrent requests from the same session
''' are handled one at a time.
''' </summary>
Public Class AddMaintenanceMandatoryRequestPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

#Region "Controls"

    
Protected Head1 As System.Web.UI.HtmlControls.HtmlHead

    
Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    
Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    
Protected MaintenanceMandatoryRequestDialogIcon As BaseClasses.Web.UI.WebControls.Image

    
Protected MaintenanceMandatoryRequestDialogTitle As BaseClasses.Web.UI.WebControls.Literal

    
Protected RequestTitleLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' Each editable text field follows the same pattern: a label Literal, the FieldValueTextBox, then
''' required, max-length, field-value, record-level custom and plain custom validators. Renaming any
''' of these fields means renaming the matching control ID too, or the field stays Nothing.
''' </summary>
Protected RequestTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected RequestTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected RequestTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected RequestTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected RequestTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected RequestTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected TypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' Drop-down fields such as this one carry the same validators as the text boxes except the
''' max-length check. TypeCode and ProductCode also each have a FvLlsHyperLink beside them.
''' </summary>
Protected TypeCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
Protected TypeCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected TypeCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected TypeCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected TypeCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected TypeCodeFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink

    
Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' CustomerCode, ProductCode and EquipmentCode are input controls with validators here, whereas the
''' edit page declares them as FieldValueLiteral with no validators.
''' </summary>
Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected CustomerCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected CustomerCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected CustomerCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected CustomerCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected CustomerCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown

    
Protected ProductCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected ProductCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected ProductCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected ProductCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected ProductCodeFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink

    
Protected EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected EquipmentCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected EquipmentCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected EquipmentCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected EquipmentCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected EquipmentCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected EquipmentCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected SerialNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected SerialNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected SerialNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected SerialNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected SerialNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected RequestDateLabel As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' RequestDate is a text box with a FvDsHyperLink here, while the edit page declares the date as a
''' FieldValueLiteral.
''' </summary>
Protected RequestDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox

    
Protected RequestDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator

    
Protected RequestDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator

    
Protected RequestDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator

    
Protected RequestDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator

    
Protected RequestDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator

    
Protected RequestDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink

    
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

    
''' <summary>
''' This type comes from the page-specific namespace
''' CyveNia.UI.Controls.AddMaintenanceMandatoryRequestPage, so it is a different type from the edit
''' page's control of the same name, and the two cannot be swapped.
''' </summary>
Protected MaintenanceMandatoryRequestRecordControl As CyveNia.UI.Controls.AddMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestRecordControl

    
Protected MaintenanceMandatoryRequestBreakdownTableIcon As BaseClasses.Web.UI.WebControls.Image

    
Protected MaintenanceMandatoryRequestBreakdownTableTitle As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' The breakdown section declares its own item count (a PagingControl and its label), add and
''' delete buttons, column headers and a RecordRepeater, separate from the request fields above.
''' </summary>
Protected MaintenanceMandatoryRequestBreakdownTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    
Protected MaintenanceMandatoryRequestBreakdownTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    
Protected MaintenanceMandatoryRequestBreakdownAddButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestBreakdownDeleteButton As GalveTor.UI.ThemeButton

    
''' <summary>
''' Only the explanation column header is declared as a FieldSortControl with a LinkButton; the
''' breakdown code header is a plain Literal.
''' </summary>
Protected BreakdownCodeLabel1 As BaseClasses.Web.UI.WebControls.Literal

    
Protected ExplanationLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected ExplanationLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected MaintenanceMandatoryRequestBreakdownTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    
Protected MaintenanceMandatoryRequestBreakdownTableControl As CyveNia.UI.Controls.AddMaintenanceMandatoryRequestPage.MaintenanceMandatoryRequestBreakdownTableControl

    
Protected SaveButton As GalveTor.UI.ThemeButton

    
Protected CancelButton As GalveTor.UI.ThemeButton

    
Protected PageFooter As CyveNia.UI.Footer

    
Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    
Protected Form1 As System.Web.UI.HtmlControls.HtmlForm

    
Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


#End Region

  
#Region "Event Handler"

    
''' <summary>
''' Runs when the page object is created, before ASP.NET has built the control tree, so every
''' control field above is still Nothing while AddSpecialEventHookUps runs.
''' </summary>
Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    
''' <summary>
''' Holds only a comment, so the constructor call has no effect; any handler wired here would run at
''' construction time and could not use the control fields, which are not yet assigned.
''' </summary>
Public Sub AddSpecialEventHookUps()

        ' Call the Add method for self-wiring events.
    End Sub

#End Region

  
#Region "Page Properties"

    
''' <summary>
''' The value is read from Context on every call and never cached.
''' </summary>
Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType on a reference type creates no new object: it returns Nothing when
            ' Context.Profile is Nothing, and throws InvalidCastException when the profile is not
            ' a DefaultProfile.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' ASP.global_asax is the type ASP.NET compiles from the application's Global.asax; the
            ' cast throws InvalidCastException if the running application object is of another
            ' type.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

  
End Class
  
End Namespace
