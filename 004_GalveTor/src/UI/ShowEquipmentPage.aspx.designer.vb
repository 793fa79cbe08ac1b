#If CONFIG <> "Demo" Then
Option Strict On
#End If
Option Explicit On

Imports System.Data.SqlClient
Imports BaseClasses.Web.UI.WebControls

Namespace UI

Partial Public Class ShowEquipmentPage
    Inherits BaseApplicationPage

    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected WithEvents EquipmentDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WithEvents EquipmentDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents Description As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents EquipmentTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentTypeCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents WarrantyStartDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents WarrantyStartDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents WarrantyEndDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents WarrantyEndDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents WarrantyCostLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents WarrantyCost As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents WarrantyCoverageLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents WarrantyCoverage As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected WithEvents WarrantyCoverageRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents WarrantyCoverageTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected WithEvents WarrantyCoverageFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected WithEvents WarrantyCoverageRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected WithEvents WarrantyCoverageCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected WithEvents ModelLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents Model As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents ModelYearLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents ModelYear As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents SerialNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents SerialNo As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents PurchaseDateLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents PurchaseDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents ModelNotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents ModelNotes As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents GeneralNotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents GeneralNotes As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected WithEvents GeneralNotesRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents GeneralNotesTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected WithEvents GeneralNotesFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected WithEvents GeneralNotesRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected WithEvents GeneralNotesCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected WithEvents StatusLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents Status As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected WithEvents EquipmentRecordControl As GalveTor.UI.Controls.ShowEquipmentPage.EquipmentRecordControl
    Protected WithEvents EquipmentCalibrationTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WithEvents EquipmentCalibrationTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentCalibrationTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected WithEvents EquipmentCalibrationTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected WithEvents EquipmentCalibrationPagination As Pagination
    Protected WithEvents CalibrationDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents CalibrationDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents CalibrationTitleLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents CalibrationTitleLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents CalibrationNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents CalibrationNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents CalibrationByLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents CalibrationByLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents NotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentCalibrationTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected WithEvents EquipmentCalibrationTableControl As GalveTor.UI.Controls.ShowEquipmentPage.EquipmentCalibrationTableControl
    Protected WithEvents EquipmentMaintenancePlanTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WithEvents EquipmentMaintenancePlanTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentMaintenancePlanTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected WithEvents EquipmentMaintenancePlanTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected WithEvents PlanCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents PlanCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents PeriodLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents PeriodLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents LastMaintenanceDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents LastMaintenanceDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents NextMaintenanceDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents NextMaintenanceDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents EquipmentMaintenancePlanTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected WithEvents EquipmentMaintenancePlanTableControl As GalveTor.UI.Controls.ShowEquipmentPage.EquipmentMaintenancePlanTableControl
    Protected WithEvents OKButton As ThemeButton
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
