#Region "Using statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI.WebControls
Imports GalveTor.UI.Controls


#End Region

Namespace UI

Public Class ShowSalesOrdersTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Control Declarations"

    ''' <summary>
    ''' Head control.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' ScrollCoordinates control.
    ''' </summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    ''' <summary>
    ''' PageSettings control.
    ''' </summary>
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    ''' <summary>
    ''' SkipNavigationLinks control.
    ''' </summary>
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' PageHeader control.
    ''' </summary>
    Protected PageHeader As GalveTor.UI.Header
    ''' <summary>
    ''' Menu control.
    ''' </summary>
    Protected Menu As GalveTor.UI.Menu
    ''' <summary>
    ''' SalesOrdersTableIcon control.
    ''' </summary>
    Protected SalesOrdersTableIcon As BaseClasses.Web.UI.WebControls.Image
    ''' <summary>
    ''' SalesOrdersTableTitle control.
    ''' </summary>
    Protected SalesOrdersTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SalesOrdersTotalItems control.
    ''' </summary>
    Protected SalesOrdersTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    ''' <summary>
    ''' SalesOrdersTotalItemsLabel control.
    ''' </summary>
    Protected SalesOrdersTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' SalesOrdersSearchArea control.
    ''' </summary>
    Protected SalesOrdersSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    ''' <summary>
    ''' SalesOrdersSearchAreaTextBox control.
    ''' </summary>
    Protected SalesOrdersSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' SalesOrdersSearchButton control.
    ''' </summary>
    Protected SalesOrdersSearchButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' Status1Label control.
    ''' </summary>
    Protected Status1Label As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' StatusFilter control.
    ''' </summary>
    Protected StatusFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    ''' <summary>
    ''' StatusFilterDropDownList control.
    ''' </summary>
    Protected StatusFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' CustomerTitle1Label control.
    ''' </summary>
    Protected CustomerTitle1Label As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' CustomerTitleFilter control.
    ''' </summary>
    Protected CustomerTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    ''' <summary>
    ''' CustomerTitleFilterDropDownList control.
    ''' </summary>
    Protected CustomerTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' ProductName1Label control.
    ''' </summary>
    Protected ProductName1Label As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' ProductNameFilter control.
    ''' </summary>
    Protected ProductNameFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    ''' <summary>
    ''' ProductNameFilterDropDownList control.
    ''' </summary>
    Protected ProductNameFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' SalesOrdersExportButton control.
    ''' </summary>
    Protected SalesOrdersExportButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SalesOrdersPagination control.
    ''' </summary>
    Protected SalesOrdersPagination As GalveTor.UI.Pagination
    ''' <summary>
    ''' OrderNoLabel1 control.
    ''' </summary>
    Protected OrderNoLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' OrderNoLabel1Button control.
    ''' </summary>
    Protected OrderNoLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' OrderDateLabel control.
    ''' </summary>
    Protected OrderDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' OrderDateLabelButton control.
    ''' </summary>
    Protected OrderDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SalesOfferNoLabel control.
    ''' </summary>
    Protected SalesOfferNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' SalesOfferNoLabelButton control.
    ''' </summary>
    Protected SalesOfferNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' CustomerCodeLabel control.
    ''' </summary>
    Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' CustomerCodeLabelButton control.
    ''' </summary>
    Protected CustomerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' CustomerTitleLabel control.
    ''' </summary>
    Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' CustomerTitleLabelButton control.
    ''' </summary>
    Protected CustomerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SalesRepresentativeLabel control.
    ''' </summary>
    Protected SalesRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' SalesRepresentativeLabelButton control.
    ''' </summary>
    Protected SalesRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' CustomerContactLabel control.
    ''' </summary>
    Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' CustomerContactLabelButton control.
    ''' </summary>
    Protected CustomerContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ShipDateLabel control.
    ''' </summary>
    Protected ShipDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' ShipDateLabelButton control.
    ''' </summary>
    Protected ShipDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' CurrencyLabel control.
    ''' </summary>
    Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' CurrencyLabelButton control.
    ''' </summary>
    Protected CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SubTotalLabel control.
    ''' </summary>
    Protected SubTotalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' SubTotalLabelButton control.
    ''' </summary>
    Protected SubTotalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' FreightTotalLabel control.
    ''' </summary>
    Protected FreightTotalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' FreightTotalLabelButton control.
    ''' </summary>
    Protected FreightTotalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' OtherTotalLabel control.
    ''' </summary>
    Protected OtherTotalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' OtherTotalLabelButton control.
    ''' </summary>
    Protected OtherTotalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' GrandTotalLabel control.
    ''' </summary>
    Protected GrandTotalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' GrandTotalLabelButton control.
    ''' </summary>
    Protected GrandTotalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' StatusLabel control.
    ''' </summary>
    Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' StatusLabelButton control.
    ''' </summary>
    Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' DeliveryDateLabel control.
    ''' </summary>
    Protected DeliveryDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' DeliveryDateLabelButton control.
    ''' </summary>
    Protected DeliveryDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ProductCodeLabel control.
    ''' </summary>
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' ProductCodeLabelButton control.
    ''' </summary>
    Protected ProductCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' StockCodeLabel control.
    ''' </summary>
    Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' StockCodeLabelButton control.
    ''' </summary>
    Protected StockCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ProductNameLabel control.
    ''' </summary>
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' ProductNameLabelButton control.
    ''' </summary>
    Protected ProductNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' QuantityLabel control.
    ''' </summary>
    Protected QuantityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' QuantityLabelButton control.
    ''' </summary>
    Protected QuantityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' UnitCodeLabel control.
    ''' </summary>
    Protected UnitCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' UnitCodeLabelButton control.
    ''' </summary>
    Protected UnitCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ItemCurrencyLabel control.
    ''' </summary>
    Protected ItemCurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' ItemCurrencyLabelButton control.
    ''' </summary>
    Protected ItemCurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' UnitPriceLabel control.
    ''' </summary>
    Protected UnitPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' UnitPriceLabelButton control.
    ''' </summary>
    Protected UnitPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' DiscountRateLabel control.
    ''' </summary>
    Protected DiscountRateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' DiscountRateLabelButton control.
    ''' </summary>
    Protected DiscountRateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TaxRateLabel control.
    ''' </summary>
    Protected TaxRateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TaxRateLabelButton control.
    ''' </summary>
    Protected TaxRateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TotalLabel control.
    ''' </summary>
    Protected TotalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TotalLabelButton control.
    ''' </summary>
    Protected TotalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TermsDescriptionLabel control.
    ''' </summary>
    Protected TermsDescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TermsDescriptionLabelButton control.
    ''' </summary>
    Protected TermsDescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' PaymentMethodLabel control.
    ''' </summary>
    Protected PaymentMethodLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' PaymentMethodLabelButton control.
    ''' </summary>
    Protected PaymentMethodLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SalesOrdersTableControlRecordRepeater0 control.
    ''' </summary>
    Protected SalesOrdersTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' GrandTotalPageTotal control.
    ''' </summary>
    Protected GrandTotalPageTotal As BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel
    ''' <summary>
    ''' GrandTotalGrandTotal control.
    ''' </summary>
    Protected GrandTotalGrandTotal As BaseClasses.Web.UI.WebControls.TableControlFieldSumLabel
    ''' <summary>
    ''' SalesOrdersTableControl control.
    ''' </summary>
    Protected SalesOrdersTableControl As GalveTor.UI.Controls.ShowSalesOrdersTablePage.SalesOrdersTableControl
    ''' <summary>
    ''' PageFooter control.
    ''' </summary>
    Protected PageFooter As GalveTor.UI.Footer
    ''' <summary>
    ''' ValidationSummary1 control.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Form1 control.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    ''' <summary>
    ''' Body1 control.
    ''' </summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

#Region "Page Properties"

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class

End Namespace
