' Page class for an ASP.NET page built around a receipts table. It declares the page's header,
' menu, search box, filter drop-downs, sortable column headers, record repeater, export button,
' pagination, footer and validation summary as protected fields. The class inherits
' BaseApplicationPage and is marked as requiring session state. Two shadowed properties cast the
' request context's profile and application instance to concrete types. The constructor calls
' AddSpecialEventHookUps, whose body is empty.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Profile
Imports System.Web.Security
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage

#End Region

  
Namespace UI

#Region "Section 1: Do not modify this section."

''' <summary>
''' The IRequiresSessionState marker tells the ASP.NET runtime to load session state with read-write
''' access before this handler processes the request.
''' </summary>
Public Class ShowWarehouseReceiptsTablePage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

#Region "Control Declarations."

    ''' <summary>
    ''' These protected fields are expected to match control IDs in the page markup. ASP.NET assigns
    ''' them while it builds the control tree. If a field is renamed without changing the matching
    ''' markup ID, that field stays Nothing.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' Header, Menu, Footer, ThemeButton, Pagination and the table control are this application's
    ''' own GalveTor.UI types. The remaining fields use BaseClasses or System.Web control types.
    ''' </summary>
    Protected PageHeader As GalveTor.UI.Header
    Protected Menu As GalveTor.UI.Menu
    Protected WarehouseReceiptsTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WarehouseReceiptsTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WarehouseReceiptsTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected WarehouseReceiptsTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected WarehouseReceiptsSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected WarehouseReceiptsSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected WarehouseReceiptsSearchButton As GalveTor.UI.ThemeButton
    Protected ReceiptNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Location1Label As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Each filter is a FieldValueFilterControl paired with a DropDownList field whose name adds a
    ''' DropDownList suffix. Filters for ReceiptNo, Location, WaybillNo and InventoryName are
    ''' declared here, and the SupplierTitle and CustomerTitle filters are declared beside their
    ''' sort columns.
    ''' </summary>
    Protected ReceiptNoFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected ReceiptNoFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected LocationFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected LocationFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WaybillNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WaybillNoFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WaybillNoFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected InventoryName1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected InventoryNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected InventoryNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WarehouseReceiptsExportButton As GalveTor.UI.ThemeButton
    Protected WarehouseReceiptsPagination As GalveTor.UI.Pagination
    ''' <summary>
    ''' Each sortable column is a FieldSortControl plus a LinkButton whose name adds a Button
    ''' suffix. Names can overlap across kinds: ReceiptNoLabel1 is the sort control, while
    ''' ReceiptNoLabel above is a Literal.
    ''' </summary>
    Protected ReceiptNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReceiptNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WaybillNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WaybillNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TransactionTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TransactionTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ReceiptDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReceiptDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected LotNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected LotNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StockCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected InventoryNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected InventoryNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PackageNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PackageNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected QuantityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected QuantityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected UnitNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected UnitNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WarehouseNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WarehouseNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected LocationLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected LocationLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TypeNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TypeNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SupplierTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SupplierTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SupplierTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected SupplierTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CustomerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CustomerTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected CustomerTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected ReceiptDescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ReceiptDescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The repeater and the table control are separate fields. The table control's type comes from
    ''' the GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage namespace that this file imports.
    ''' </summary>
    Protected WarehouseReceiptsTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected WarehouseReceiptsTableControl As GalveTor.UI.Controls.ShowWarehouseReceiptsTablePage.WarehouseReceiptsTableControl
    Protected PageFooter As GalveTor.UI.Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    ' Gets Profile
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException on access if the context's profile object is not a
            ' DefaultProfile. Shadows hides any inherited member named Profile with this typed
            ' version.
            Return CType(Context.Profile, DefaultProfile)
        End Get
    End Property

    ' Gets Application Instance
    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' Follows the same pattern as Profile: the application object is cast to the compiled
            ' ASP.global_asax class, and the cast throws if the running application instance is of
            ' another type.
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' The constructor runs before the page lifecycle starts, so any handlers attached through
    ''' AddSpecialEventHookUps are in place before Init or Load fire.
    ''' </summary>
    Public Sub New()

        ' Add any special event hook-ups in this method.

        ' Following call is necessary to hook up event handlers. Please do not delete or move.
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Because this method is called from New, code placed here runs before ASP.NET assigns the
    ''' control fields above. At that point those fields are still Nothing, so only events on the
    ''' page object itself can be wired here.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub


End Class
#End Region

End Namespace
