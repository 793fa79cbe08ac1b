' Page for the customer list screen that only declares the controls it uses as protected fields:
' header, menu, search box, two value filters, command buttons, pagination, sortable column
' headers, a record repeater and footer. Binding comes from BaseApplicationPage, which data-binds
' on the first request only, and the constructor calls AddSpecialEventHookUps, whose body is
' empty, so the page wires no extra handlers.
Imports BaseClasses.Web.UI.WebControls

Namespace UI
    ''' <summary>
    ''' IRequiresSessionState is a marker interface; implementing it makes ASP.NET give this page
    ''' read and write access to session state.
    ''' </summary>
    Public Class ShowCustomerTablePage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' None of these fields is assigned in this class; each stays Nothing until set from
        ''' outside, so code reading them before that must allow for Nothing.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        Protected PageHeader As Header
        Protected Menu As Menu
        Protected CustomerTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected CustomerTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected CustomerSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected CustomerSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected CustomerSearchButton As ThemeButton
        ''' <summary>
        ''' Each filter is a FieldValueFilterControl with a DropDownList and a caption Literal;
        ''' CategoryIDLabel and SalesRepresantativeLabel are Literals here, while CategoryIDLabel1
        ''' and SalesRepresantativeLabel1 below are FieldSortControls, so the suffix 1 tells them
        ''' apart.
        ''' </summary>
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CategoryIDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected CategoryIDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected SalesRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SalesRepresantativeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected SalesRepresantativeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' The New, Edit, Delete and Export buttons are all ThemeButton, the same type as the
        ''' search button.
        ''' </summary>
        Protected CustomerNewButton As ThemeButton
        Protected CustomerEditButton As ThemeButton
        Protected CustomerDeleteButton As ThemeButton
        Protected CustomerExportButton As ThemeButton
        Protected CustomerPagination As Pagination
        ''' <summary>
        ''' Each sortable column is a pair: a FieldSortControl named ending in Label and a
        ''' LinkButton with the same name plus Button; keep both names in step when renaming.
        ''' </summary>
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CategoryIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CategoryIDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SalesRepresantativeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SalesRepresantativeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupportRepresantativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CustomerTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' WebPasswordLabel and ExplanationsLabel are plain Literals with no LinkButton, so those
        ''' two columns have no sort control among these fields.
        ''' </summary>
        Protected WebPasswordLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerSinceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ABNLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ABNBranchLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected GLIncomeAccountIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected GLIncomeAccountIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TermsIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TermsIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected BankAccountIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected BankAccountIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaxCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaxCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected UseCustomerTaxCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected UseCustomerTaxCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CreditLimitLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CreditLimitLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CurrentBalanceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CurrentBalanceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TotalDepositsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TotalDepositsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected LastSaleDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected LastSaleDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected LastPaymentDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected LastPaymentDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected HighestInvoiceAmountLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected HighestInvoiceAmountLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CustomerTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' Written with the full name because, inside this class, a bare ShowCustomerTablePage
        ''' would resolve to this page class rather than to the
        ''' CyveNia.UI.Controls.ShowCustomerTablePage container of CustomerTableControl.
        ''' </summary>
        Protected CustomerTableControl As CyveNia.UI.Controls.ShowCustomerTablePage.CustomerTableControl
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


        ''' <summary>
        ''' Calls the hook-up method during construction, before ASP.NET builds the control tree or
        ''' raises Load, so the control fields are not yet set at that point.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public and empty; anything added here runs once per page instance from the constructor,
        ''' so it must not rely on the control fields.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub


    End Class
End Namespace
