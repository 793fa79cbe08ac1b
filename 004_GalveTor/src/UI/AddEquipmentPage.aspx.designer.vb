Option Strict On
Option Explicit On

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.UI.Controls.AddEquipmentPage
Imports GalveTor.UI

Namespace UI
Partial Public Class AddEquipmentPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState


#Region "Section 1: Do not modify this section."

    Public Sub New()
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub
    
#End Region

#Region "Section 2: Do not modify this section."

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
#End Region

#Region "Section 3: You can modify this section."

    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Section 4: Do not modify this section."
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected EquipmentDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected EquipmentDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected EquipmentCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected EquipmentCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected EquipmentCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected EquipmentCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected EquipmentCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Description As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected DescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected DescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected DescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected DescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected DescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected EquipmentTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentTypeCode As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Protected EquipmentTypeCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected EquipmentTypeCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected EquipmentTypeCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected EquipmentTypeCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected EquipmentTypeCodeFvLlsHyperLink As FvLlsHyperLink
    Protected WarrantyStartDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WarrantyStartDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected WarrantyStartDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected WarrantyStartDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected WarrantyStartDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected WarrantyStartDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected WarrantyStartDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected WarrantyStartDateFvDsHyperLink As FvDsHyperLink
    Protected WarrantyEndDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WarrantyEndDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected WarrantyEndDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected WarrantyEndDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected WarrantyEndDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected WarrantyEndDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected WarrantyEndDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected WarrantyEndDateFvDsHyperLink As FvDsHyperLink
    Protected WarrantyCoverageLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WarrantyCoverage As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected WarrantyCoverageRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected WarrantyCoverageTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected WarrantyCoverageFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected WarrantyCoverageRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected WarrantyCoverageCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ModelLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Model As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ModelRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ModelTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ModelFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ModelRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ModelCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ModelYearLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ModelYear As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ModelYearRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ModelYearTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ModelYearFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ModelYearRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ModelYearCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected SerialNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected SerialNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected SerialNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected SerialNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected SerialNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected SerialNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected PurchaseDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PurchaseDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected PurchaseDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected PurchaseDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected PurchaseDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected PurchaseDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected PurchaseDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected PurchaseDateFvDsHyperLink As FvDsHyperLink
    Protected VendorLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Vendor As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected VendorRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected VendorTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected VendorFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected VendorRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected VendorCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ModelNotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ModelNotes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ModelNotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ModelNotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ModelNotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ModelNotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ModelNotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected GeneralNotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected GeneralNotes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected GeneralNotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected GeneralNotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected GeneralNotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected GeneralNotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected GeneralNotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected StatusLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Status As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected StatusRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected StatusTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected StatusFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected StatusRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected StatusCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected EquipmentRecordControl As EquipmentRecordControl
    Protected EquipmentCalibrationTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected EquipmentCalibrationTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentCalibrationTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected EquipmentCalibrationTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected EquipmentCalibrationAddButton As ThemeButton
    Protected EquipmentCalibrationDeleteButton As ThemeButton
    Protected EquipmentCalibrationPagination As Pagination
    Protected CalibrationDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CalibrationDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CalibrationTitleLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CalibrationTitleLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CalibrationNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CalibrationNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CalibrationByLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CalibrationByLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentCalibrationTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected EquipmentCalibrationTableControl As EquipmentCalibrationTableControl
    Protected EquipmentMaintenancePlanTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected EquipmentMaintenancePlanTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected EquipmentMaintenancePlanTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected EquipmentMaintenancePlanTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected EquipmentMaintenancePlanAddButton As ThemeButton
    Protected EquipmentMaintenancePlanDeleteButton As ThemeButton
    Protected PlanCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PlanCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PeriodLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PeriodLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected LastMaintenanceDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected LastMaintenanceDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected NextMaintenanceDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected NextMaintenanceDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected EquipmentMaintenancePlanTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected EquipmentMaintenancePlanTableControl As EquipmentMaintenancePlanTableControl
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
#End Region

End Class
End Namespace
