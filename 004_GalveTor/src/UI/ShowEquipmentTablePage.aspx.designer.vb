#If CONFIG <> "Demo" Then
Option Strict On
#End If
Option Explicit On

Imports System.Data.SqlClient
Imports BaseClasses.Web.UI.WebControls

Namespace UI

Partial Public Class ShowEquipmentTablePage
    Inherits BaseApplicationPage

    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected WithEvents EquipmentTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected WithEvents EquipmentTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected WithEvents EquipmentTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected WithEvents EquipmentSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected WithEvents EquipmentSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected WithEvents EquipmentSearchButton As ThemeButton
    Protected WithEvents EquipmentTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents EquipmentTypeCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WithEvents EquipmentTypeCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WithEvents EquipmentNewButton As ThemeButton
    Protected WithEvents EquipmentEditButton As ThemeButton
    Protected WithEvents EquipmentDeleteButton As ThemeButton
    Protected WithEvents EquipmentExportButton As ThemeButton
    Protected WithEvents EquipmentPagination As Pagination
    Protected WithEvents EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents EquipmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents DescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents DescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents EquipmentTypeCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents EquipmentTypeCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents WarrantyStartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents WarrantyStartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents WarrantyEndDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents WarrantyEndDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents WarrantyCostLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents WarrantyCostLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents WarrantyCoverageLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents ModelLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents ModelLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents ModelYearLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents ModelYearLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents SerialNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents SerialNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents PurchaseDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents PurchaseDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents GeneralNotesLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected WithEvents StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WithEvents StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WithEvents StatusFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected WithEvents StatusFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected WithEvents EquipmentTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected WithEvents EquipmentTableControl As GalveTor.UI.Controls.ShowEquipmentTablePage.EquipmentTableControl
    Protected WithEvents PageFooter As Footer
    Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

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

End Class

End Namespace
