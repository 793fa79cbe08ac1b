Imports BaseClasses.Web.UI.WebControls

Namespace UI
    ''' <summary>
    ''' Detail page for one customer, with that customer's equipment table below. It has read-write
    ''' session access like the list page.
    ''' </summary>
    Public Class ShowCustomerPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Each Protected field below is assigned from the markup control with the same ID. A name
        ''' that does not match leaves the field Nothing.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        ''' <summary>
        ''' ScrollCoordinates and PageSettings are declared by type only, and nothing in this class
        ''' reads them; any effect they have comes from the controls themselves or from the base
        ''' page.
        ''' </summary>
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        ''' <summary>
        ''' SkipNavigationLinks is a framework HyperLink rather than the plain ASP.NET one, so its
        ''' field type must match the control type in the markup, or the field cannot hold that
        ''' control.
        ''' </summary>
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        ''' <summary>
        ''' Header and Menu, like Footer further down, are named without a namespace, so they are
        ''' resolved from the enclosing UI namespace or the imports in scope.
        ''' </summary>
        Protected PageHeader As Header
        Protected Menu As Menu
        ''' <summary>
        ''' The dialog icon and title head the customer section, just as EquipmentTableIcon and
        ''' EquipmentTableTitle head the equipment section further down.
        ''' </summary>
        Protected CustomerDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each Literal label is followed by the FieldValueLiteral that shows the matching field of
        ''' the customer record.
        ''' </summary>
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' A value field takes the label's ID without the Label suffix; for example
        ''' CustomerCodeLabel pairs with CustomerCode, and that naming is what keeps each pair
        ''' together.
        ''' </summary>
        Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerTitle As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' SalesRepresantative and SupportRepresantative keep the markup's spelling too; renaming
        ''' either field by itself breaks the ID match and leaves it Nothing.
        ''' </summary>
        Protected SalesRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SalesRepresantative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupportRepresantative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CustomerTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerType As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected WebPasswordLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected WebPassword As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerSince As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Currency As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABN As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABNBranch As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' GLIncomeAccountID, TermsID, BankAccountID and CategoryID show the record's ID fields
        ''' through the same FieldValueLiteral type as the text fields; the type here does not show
        ''' whether an ID or a looked-up name is displayed.
        ''' </summary>
        Protected GLIncomeAccountIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected GLIncomeAccountID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TermsIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TermsID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected BankAccountIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected BankAccountID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TaxCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TaxCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected UseCustomerTaxCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected UseCustomerTaxCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' CreditLimit through HighestInvoiceAmount are display-only literals like the rest of the
        ''' record, so this page has no input field for them.
        ''' </summary>
        Protected CreditLimitLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CreditLimit As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CurrentBalanceLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CurrentBalance As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TotalDepositsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TotalDeposits As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected LastSaleDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected LastSaleDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected LastPaymentDateLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected LastPaymentDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected HighestInvoiceAmountLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected HighestInvoiceAmount As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' Record control for the customer fields above. The equipment controls that follow belong
        ''' to a separate table control.
        ''' </summary>
        Protected CustomerRecordControl As CyveNia.UI.Controls.ShowCustomerPage.CustomerRecordControl
        ''' <summary>
        ''' From here on, each control belongs to the equipment table control rather than the
        ''' customer record.
        ''' </summary>
        Protected EquipmentTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected EquipmentTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' EquipmentTotalItems is a PagingControl, not a Literal, and EquipmentTotalItemsLabel is a
        ''' separate Label that sits next to it.
        ''' </summary>
        Protected EquipmentTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected EquipmentTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' The search area is a SearchTextControl whose entry box is the separate
        ''' EquipmentSearchAreaTextBox field, and EquipmentSearchButton is the button declared
        ''' beside them.
        ''' </summary>
        Protected EquipmentSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected EquipmentSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected EquipmentSearchButton As ThemeButton
        ''' <summary>
        ''' DescriptionLabel is a plain Literal for the filter row, and the sort header for the same
        ''' column becomes DescriptionLabel1 because a class cannot declare two fields with one
        ''' name.
        ''' </summary>
        Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Equipment filters pair a FieldValueFilterControl with its DropDownList, as on the
        ''' customer list.
        ''' </summary>
        Protected DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' EquipmentTypeCodeLabel follows the same rule: the filter caption keeps the bare name,
        ''' and the sortable column header below takes the 1 suffix.
        ''' </summary>
        Protected EquipmentTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected EquipmentTypeCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected EquipmentTypeCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' The New, Edit, Delete and Export buttons are ThemeButton instances, the same type as
        ''' OKButton at the foot of the page.
        ''' </summary>
        Protected EquipmentNewButton As ThemeButton
        Protected EquipmentEditButton As ThemeButton
        Protected EquipmentDeleteButton As ThemeButton
        Protected EquipmentExportButton As ThemeButton
        ''' <summary>
        ''' EquipmentPagination is typed as the Pagination control, which is distinct from the
        ''' EquipmentTotalItems PagingControl declared above.
        ''' </summary>
        Protected EquipmentPagination As Pagination
        ''' <summary>
        ''' Equipment sort headers pair a FieldSortControl with a LinkButton whose ID adds the
        ''' Button suffix.
        ''' </summary>
        Protected EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        ''' <summary>
        ''' Every sortable column has two fields, and removing either one from the markup while
        ''' keeping it here leaves that field Nothing.
        ''' </summary>
        Protected EquipmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected DescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected DescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected EquipmentTypeCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected EquipmentTypeCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ResourceGroupCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ResourceGroupCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected GroupCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected GroupCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected StatusLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected StatusLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The ID is spelled Manufaturer. The field must keep the markup's spelling or it is left
        ''' Nothing.
        ''' </summary>
        Protected ManufaturerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ManufaturerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected DepartmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected LocationCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected LocationCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WorkCenterCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WorkCenterCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' WarrantyStartDate, WarrantyEndDate and WarrantyCost are sortable columns, while
        ''' WarrantyCoverage just below them is not.
        ''' </summary>
        Protected WarrantyStartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyStartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WarrantyEndDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyEndDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WarrantyCostLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyCostLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' This is a plain Literal, so warranty coverage has no sort control. The same holds for
        ''' the two notes columns below.
        ''' </summary>
        Protected WarrantyCoverageLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Model, ModelYear, SerialNo, PurchaseDate, PurchaseAmount and Vendor continue the
        ''' sortable pattern, and the two notes Literals follow after them.
        ''' </summary>
        Protected ModelLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ModelLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ModelYearLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ModelYearLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SerialNoLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SerialNoLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PurchaseDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PurchaseDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PurchaseAmountLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PurchaseAmountLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected VendorLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected VendorLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ModelNotesLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected GeneralNotesLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The repeater carries a 0 suffix in its ID, and the field has to use that same suffix to
        ''' be matched.
        ''' </summary>
        Protected EquipmentTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The table control is declared after its child controls, but the fields are matched by
        ''' ID, so the order in which they are declared does not change which control each field
        ''' receives.
        ''' </summary>
        Protected EquipmentTableControl As CyveNia.UI.Controls.ShowCustomerPage.EquipmentTableControl
        ''' <summary>
        ''' OKButton lies outside both the record control and the table control, at page level next
        ''' to the footer.
        ''' </summary>
        Protected OKButton As ThemeButton
        Protected PageFooter As Footer
        ''' <summary>
        ''' ValidationSummary1 sits at page level, so it can show messages from controls in both the
        ''' customer section and the equipment section.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        ''' <summary>
        ''' Form1 and Body1 are the server-side form and body elements, and Body1 is typed as
        ''' HtmlGenericControl because ASP.NET has no dedicated body control class.
        ''' </summary>
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


        ''' <summary>
        ''' This runs during construction, before ASP.NET builds the control tree. Handlers hooked
        ''' here must not touch the control fields, which are still Nothing.
        ''' </summary>
        Public Sub New()
            ' AddSpecialEventHookUps is not Overridable, so this call always runs this class's
            ' version, and a derived class that shadows it will not have its own version called
            ' here.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Hook point for handlers that must exist before the control tree does. This page
        ''' registers none.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub


    End Class
End Namespace
