Namespace UI

Partial Public Class ShowEquipmentTablePage

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''ScrollCoordinates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates

    '''<summary>
    '''PageSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings

    '''<summary>
    '''SkipNavigationLinks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SkipNavigationLinks As Global.BaseClasses.Web.UI.WebControls.HyperLink

    '''<summary>
    '''PageHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageHeader As Global.CyveNia.UI.Header

    '''<summary>
    '''Menu control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Menu As Global.CyveNia.UI.Menu

    '''<summary>
    '''EquipmentTableIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTableIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''EquipmentTableTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentTotalItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''EquipmentTotalItemsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''EquipmentSearchArea control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''EquipmentSearchAreaTextBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''EquipmentSearchButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentSearchButton As ThemeButton

    '''<summary>
    '''EquipmentTypeCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentTypeCodeFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''EquipmentTypeCodeFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''CustomerCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''CustomerCodeFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''CustomerCodeFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''EquipmentNewButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentNewButton As ThemeButton

    '''<summary>
    '''EquipmentEditButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentEditButton As ThemeButton

    '''<summary>
    '''EquipmentDeleteButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentDeleteButton As ThemeButton

    '''<summary>
    '''EquipmentExportButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentExportButton As ThemeButton

    '''<summary>
    '''EquipmentPagination control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentPagination As Global.CyveNia.UI.Pagination

    '''<summary>
    '''EquipmentCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''EquipmentCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DescriptionLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DescriptionLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DescriptionLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DescriptionLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''EquipmentTypeCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''EquipmentTypeCodeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ResourceGroupCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ResourceGroupCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ResourceGroupCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ResourceGroupCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''GroupCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''GroupCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StatusLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected StatusLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StatusLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected StatusLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CustomerCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CustomerCodeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ManufaturerCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ManufaturerCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ManufaturerCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ManufaturerCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DepartmentCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DepartmentCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LocationCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''LocationCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WorkCenterCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WorkCenterCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WorkCenterCodeLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WorkCenterCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WarrantyStartDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyStartDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WarrantyStartDateLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyStartDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WarrantyEndDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyEndDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WarrantyEndDateLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyEndDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WarrantyCostLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCostLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WarrantyCostLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCostLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WarrantyCoverageLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCoverageLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ModelLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ModelLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ModelYearLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelYearLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ModelYearLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelYearLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SerialNoLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SerialNoLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SerialNoLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SerialNoLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PurchaseDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''PurchaseDateLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PurchaseAmountLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseAmountLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''PurchaseAmountLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseAmountLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''VendorLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected VendorLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''VendorLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected VendorLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ModelNotesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelNotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''GeneralNotesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GeneralNotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentTableControlRecordRepeater0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''EquipmentTableControl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTableControl As Global.CyveNia.UI.Controls.ShowEquipmentTablePage.EquipmentTableControl

    '''<summary>
    '''PageFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PageFooter As Global.CyveNia.UI.Footer

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Body1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
End Class
End Namespace
