#If CONFIG <> "Demo" Then
Option Strict On
#End If
Option Explicit On

Imports System.Data.SqlClient
Imports BaseClasses.Web.UI.WebControls

Namespace UI

Partial Public Class ShowInventoryOnhandTablePage
    Inherits BaseApplicationPage

    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected WithEvents SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected WithEvents PageHeader As Header
    Protected WithEvents Menu As Menu
    Protected WithEvents InventoryOnhandTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WithEvents InventoryOnhandTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents InventoryOnhandTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected WithEvents InventoryOnhandTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected WithEvents InventoryOnhandSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected WithEvents InventoryOnhandSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected WithEvents InventoryOnhandSearchButton As ThemeButton
    Protected WithEvents InventoryNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents InventoryNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WithEvents InventoryNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WithEvents WarehouseName1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents Location1Label As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents WarehouseNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WithEvents WarehouseNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WithEvents LocationFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WithEvents LocationFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WithEvents InventoryOnhandExportButton As ThemeButton
    Protected WithEvents InventoryOnhandPagination As Pagination
    Protected WithEvents StockCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents StockCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents InventoryNameLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents InventoryNameLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents WarehouseNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents WarehouseNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents LocationLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents LocationLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents VariantNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents VariantNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents PackageNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents PackageNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents OnHandLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents OnHandLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents UnitCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents UnitCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents MinimumLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents MinimumLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents MaximumLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents MaximumLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents OrderPointLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents OrderPointLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents FinishedProductLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents FinishedProductLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents PurchasedMaterialLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents PurchasedMaterialLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents InventoryOnhandTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected WithEvents InventoryOnhandTableControl As GalveTor.UI.Controls.ShowInventoryOnhandTablePage.InventoryOnhandTableControl
    Protected WithEvents PageFooter As Footer
    Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class

End Namespace
