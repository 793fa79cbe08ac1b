Namespace UI

Partial Public Class ShowEquipmentPage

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
    '''EquipmentDialogIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentDialogIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''EquipmentDialogTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentDialogTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''DescriptionLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DescriptionLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Description control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Description As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''EquipmentTypeCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''EquipmentTypeCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentTypeCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''ResourceGroupCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ResourceGroupCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ResourceGroupCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ResourceGroupCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''GroupCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''GroupCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''StatusLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected StatusLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Status control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Status As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''CustomerCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''CustomerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected CustomerCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''ManufaturerCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ManufaturerCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ManufaturerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ManufaturerCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''DepartmentCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''DepartmentCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''LocationCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''LocationCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''WorkCenterCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WorkCenterCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''WorkCenterCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WorkCenterCode As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''WarrantyStartDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyStartDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''WarrantyStartDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyStartDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''WarrantyEndDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyEndDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''WarrantyEndDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyEndDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''WarrantyCostLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCostLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''WarrantyCost control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCost As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''WarrantyCoverageLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCoverageLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''WarrantyCoverage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WarrantyCoverage As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''ModelLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Model control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Model As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''ModelYearLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelYearLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ModelYear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelYear As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''SerialNoLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SerialNoLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''SerialNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected SerialNo As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''PurchaseDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseDateLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''PurchaseDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseDate As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''PurchaseAmountLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseAmountLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''PurchaseAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PurchaseAmount As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''VendorLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected VendorLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Vendor control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected Vendor As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''ModelNotesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelNotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''ModelNotes control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected ModelNotes As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''GeneralNotesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GeneralNotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''GeneralNotes control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GeneralNotes As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''EquipmentRecordControl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected EquipmentRecordControl As Global.CyveNia.UI.Controls.ShowEquipmentPage.EquipmentRecordControl

    '''<summary>
    '''MaintenanceMandatoryRequestTableIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTableIcon As Global.BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''MaintenanceMandatoryRequestTableTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''MaintenanceMandatoryRequestTotalItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''MaintenanceMandatoryRequestTotalItemsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''MaintenanceMandatoryRequestSearchArea control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestSearchArea As Global.BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''MaintenanceMandatoryRequestSearchAreaTextBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestSearchAreaTextBox As Global.BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''MaintenanceMandatoryRequestSearchButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestSearchButton As ThemeButton

    '''<summary>
    '''TypeCodeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TypeCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''TypeCodeFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TypeCodeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''TypeCodeFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TypeCodeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''LocationCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''LocationCodeFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeFilter As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''LocationCodeFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeFilterDropDownList As Global.BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''MaintenanceMandatoryRequestNewButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestNewButton As ThemeButton

    '''<summary>
    '''MaintenanceMandatoryRequestEditButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestEditButton As ThemeButton

    '''<summary>
    '''MaintenanceMandatoryRequestDeleteButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestDeleteButton As ThemeButton

    '''<summary>
    '''MaintenanceMandatoryRequestExportButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestExportButton As ThemeButton

    '''<summary>
    '''MaintenanceMandatoryRequestPagination control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestPagination As Global.CyveNia.UI.Pagination

    '''<summary>
    '''RequestTitleLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestTitleLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RequestTitleLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestTitleLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''TypeCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TypeCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''TypeCodeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected TypeCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''GroupCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''GroupCodeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected GroupCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DepartmentCodeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCodeLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DepartmentCodeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected DepartmentCodeLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LocationCodeLabel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabel2 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''LocationCodeLabel2Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected LocationCodeLabel2Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RequestDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestDateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RequestDateLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestDateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RequestByLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestByLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RequestByLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestByLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PriorityLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PriorityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''PriorityLabelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected PriorityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RequestDetailLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected RequestDetailLabel As Global.BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''StatusLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected StatusLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StatusLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected StatusLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MaintenanceMandatoryRequestTableControlRecordRepeater0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''MaintenanceMandatoryRequestTableControl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected MaintenanceMandatoryRequestTableControl As Global.CyveNia.UI.Controls.ShowEquipmentPage.MaintenanceMandatoryRequestTableControl

    '''<summary>
    '''OKButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected OKButton As ThemeButton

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
