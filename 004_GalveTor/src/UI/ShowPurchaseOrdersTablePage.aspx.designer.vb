Option Strict On
Option Explicit On
Option Infer Off

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Partial Public Class ShowPurchaseOrdersTablePage
    Inherits GalveTor.UI.BaseApplicationPage
    
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    
    Protected WithEvents ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates
    
    Protected WithEvents PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings
    
    Protected WithEvents SkipNavigationLinks As Global.BaseClasses.Web.UI.WebControls.HyperLink
    
    Protected WithEvents PageHeader As Global.GalveTor.UI.Header
    
    Protected WithEvents Menu As Global.GalveTor.UI.Menu
    
    Protected WithEvents PurchaseOrdersTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
    
    Protected WithEvents PurchaseOrdersTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents PurchaseOrdersTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
    Protected WithEvents PurchaseOrdersTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
    
    Protected WithEvents PurchaseOrdersSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
    
    Protected WithEvents PurchaseOrdersSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox
    
    Protected WithEvents PurchaseOrdersSearchButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents Status1Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents StatusFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
    Protected WithEvents StatusFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList
    
    Protected WithEvents SupplierTitle1Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents SupplierTitleFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
    Protected WithEvents SupplierTitleFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList
    
    Protected WithEvents InventoryName1Label As Global.BaseClasses.Web.UI.WebControls.Literal
    
    Protected WithEvents InventoryNameFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
    Protected WithEvents InventoryNameFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList
    
    Protected WithEvents PurchaseOrdersExportButton As Global.GalveTor.UI.ThemeButton
    
    Protected WithEvents PurchaseOrdersPagination As Global.GalveTor.UI.Pagination
    
    Protected WithEvents OrderNoLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents OrderNoLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents OrderDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents OrderDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents SupplierCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents SupplierCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents SupplierTitleLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents SupplierTitleLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ShipDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents ShipDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents DeliveryDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents DeliveryDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents StockCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents StockCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents InventoryNameLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents InventoryNameLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents QuantityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents QuantityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents UnitNameLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents UnitNameLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents ItemCurrencyLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents ItemCurrencyLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents UnitPriceLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents UnitPriceLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents DiscountRateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents DiscountRateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents TaxRateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents TaxRateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents TotalLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents TotalLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents StatusLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents StatusLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents PaymentMethodLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents PaymentMethodLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents TermsDescriptionLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
    Protected WithEvents TermsDescriptionLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
    
    Protected WithEvents PurchaseOrdersTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
    
    Protected WithEvents PurchaseOrdersTableControl As Global.GalveTor.UI.Controls.ShowPurchaseOrdersTablePage.PurchaseOrdersTableControl
    
    Protected WithEvents PageFooter As Global.GalveTor.UI.Footer
    
    Protected WithEvents ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary
    
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    
    Protected WithEvents Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property
End Class
End Namespace
