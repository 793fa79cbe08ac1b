' Declares the server-side controls of the list page for maintenance mandatory requests. The page
' has a search box, filter drop-downs, New, Edit, Delete and Export buttons, pagination, column
' headers and a RecordRepeater for the rows. When ASP.NET builds the page, it assigns each
' Protected field the server control with the same ID. The class adds only an empty constructor
' hook and two typed context accessors.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls
Imports CyveNia.Business

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Utils

#End Region

  
Namespace UI

  ''' <summary>
  ''' The memberless IRequiresSessionState interface gives the page read-write session state,
  ''' serialising requests from one session to it.
  ''' </summary>
  Public Class ShowMaintenanceMandatoryRequestTablePage
           Inherits BaseApplicationPage
           Implements System.Web.SessionState.IRequiresSessionState
#Region "Controls"

    
Protected Head1 As System.Web.UI.HtmlControls.HtmlHead

    
Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    
Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    
Protected MaintenanceMandatoryRequestTableIcon As BaseClasses.Web.UI.WebControls.Image

    
Protected MaintenanceMandatoryRequestTableTitle As BaseClasses.Web.UI.WebControls.Literal

    
Protected MaintenanceMandatoryRequestTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    
Protected MaintenanceMandatoryRequestTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    
Protected MaintenanceMandatoryRequestSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl

    
''' <summary>
''' The search area is declared as a SearchTextControl with a separate TextBox and a search button.
''' </summary>
Protected MaintenanceMandatoryRequestSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox

    
Protected MaintenanceMandatoryRequestSearchButton As GalveTor.UI.ThemeButton

    
Protected ProductCode1Label As BaseClasses.Web.UI.WebControls.Literal

    
''' <summary>
''' Four filters are declared: ProductCode1, CustomerCode, Priority and Status, each as a
''' FieldValueFilterControl paired with its own DropDownList.
''' </summary>
Protected ProductCode1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
Protected ProductCode1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
Protected MaintenanceMandatoryRequestNewButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestEditButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestDeleteButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestExportButton As GalveTor.UI.ThemeButton

    
Protected MaintenanceMandatoryRequestPagination As CyveNia.UI.Pagination

    
''' <summary>
''' Each header from RequestID to Status is a FieldSortControl paired with a LinkButton, except
''' RequestDetailLabel.
''' </summary>
Protected RequestIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected RequestIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected RequestTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected RequestTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected TypeCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected TypeCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected CustomerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected CustomerCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
Protected CustomerCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected ProductCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected EquipmentCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected EquipmentCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected SerialNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected RequestDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected RequestDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected RequestByLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected RequestByLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected PriorityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected PriorityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected PriorityFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
Protected PriorityFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
''' <summary>
''' RequestDetailLabel is a plain Literal, so the detail column has no header button like the other
''' columns.
''' </summary>
Protected RequestDetailLabel As BaseClasses.Web.UI.WebControls.Literal

    
Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    
Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    
Protected StatusFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    
Protected StatusFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    
Protected MaintenanceMandatoryRequestTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    
''' <summary>
''' The type comes from the page-specific namespace
''' CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestTablePage.
''' </summary>
Protected MaintenanceMandatoryRequestTableControl As CyveNia.UI.Controls.ShowMaintenanceMandatoryRequestTablePage.MaintenanceMandatoryRequestTableControl

    
Protected PageFooter As CyveNia.UI.Footer

    
Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    
Protected Form1 As System.Web.UI.HtmlControls.HtmlForm

    
Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


#End Region

  
#Region "Event Handler"

    
''' <summary>
''' Runs before ASP.NET assigns the control fields, and AddSpecialEventHookUps holds only a comment,
''' so construction wires nothing.
''' </summary>
Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    
Public Sub AddSpecialEventHookUps()

        ' Call the Add method for self-wiring events.
  End Sub

#End Region

  
#Region "Page Properties"

    
Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType returns Nothing if the profile is Nothing, and throws InvalidCastException if
            ' the profile is not a DefaultProfile.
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
