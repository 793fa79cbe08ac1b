Option Strict On
Option Explicit On


Namespace UI
Partial Public Class ShowProductionOrdersTablePage
	Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
	Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
	Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
	Protected PageHeader As Header
	Protected Menu As Menu
	Protected ProductionOrdersTableIcon As BaseClasses.Web.UI.WebControls.Image
	Protected ProductionOrdersTableTitle As BaseClasses.Web.UI.WebControls.Literal
	Protected ProductionOrdersTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
	Protected ProductionOrdersTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	Protected ProductionOrdersSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
	Protected ProductionOrdersSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
	Protected ProductionOrdersSearchButton As ThemeButton
	Protected InventoryName1Label As BaseClasses.Web.UI.WebControls.Literal
	Protected InventoryNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	Protected InventoryNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	Protected Status1Label As BaseClasses.Web.UI.WebControls.Literal
	Protected StatusFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
	Protected StatusFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	Protected ProductionOrdersExportButton As ThemeButton
	Protected ProductionOrdersPagination As Pagination
	Protected WorkOrderNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected WorkOrderNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
	Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected StockCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected InventoryNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected InventoryNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected PartCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected PartCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected QuantityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected QuantityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected UnitNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected UnitNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected RoutingCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected RoutingCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected RoutingDescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected RoutingDescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected LotNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected LotNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected DepartmentNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected DepartmentNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected PriorityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected PriorityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected ScheduledDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected ScheduledDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected StartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected StartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
	Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
	Protected ProductionOrdersTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	Protected ProductionOrdersTableControl As GalveTor.UI.Controls.ShowProductionOrdersTablePage.ProductionOrdersTableControl
	Protected PageFooter As Footer
	Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
	Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
End Class
End Namespace
