Option Strict On
Option Explicit On

Imports CyveNia.UI
Imports CyveNia.UI.Controls.EditCustomerPage

Namespace UI

    ''' <summary>
    ''' Code-behind for the customer edit page: it declares a Protected field for each server
    ''' control in the markup and, as the partial class the page class builds on, adds typed Profile
    ''' and ApplicationInstance accessors and a constructor hook. It inherits BaseApplicationPage,
    ''' and IRequiresSessionState gives the handler read/write Session access for the whole request;
    ''' removing it leaves Session unavailable here.
    ''' </summary>
    Public Class EditCustomerPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        #Region "Web Form Designer Generated Code"
        
        ''' <summary>
        ''' ASP.NET assigns each Protected field below to the markup control whose ID matches the
        ''' field name exactly. A rename, a removed control or a changed type must be mirrored in
        ''' the .aspx, or the field stays Nothing or the page fails to build. Fields must stay at
        ''' least Protected so the generated page class can assign them.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        ''' <summary>
        ''' Like every control field here, this is Nothing until the control tree is built, so it
        ''' must not be read from the constructor.
        ''' </summary>
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        ''' <summary>
        ''' Declared with the BaseClasses BasePageSettings type; the markup control with this ID
        ''' must be of that type or a subclass for the assignment to compile.
        ''' </summary>
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        ''' <summary>
        ''' A hyperlink control; its target and text come from the markup, not from this class.
        ''' </summary>
        Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
        ''' <summary>
        ''' Header and Menu are user-control types from the CyveNia.UI namespace, shared across
        ''' pages rather than declared per page.
        ''' </summary>
        Protected PageHeader As CyveNia.UI.Header
        Protected Menu As CyveNia.UI.Menu
        ''' <summary>
        ''' Icon and title for the customer dialog; both are plain display controls with no bound
        ''' field.
        ''' </summary>
        Protected CustomerDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each editable text field follows one pattern: a Literal label, a FieldValueTextBox
        ''' input, then required, max-length, field-value, record-control custom and plain custom
        ''' validators. Adding a field means declaring all seven with IDs that match the markup.
        ''' </summary>
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The customer code input; its validators are the next five fields, and all carry the
        ''' CustomerCode prefix so their IDs stay unique on the page.
        ''' </summary>
        Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        ''' <summary>
        ''' Required-field validator for CustomerCode. Removing the field here does not remove the
        ''' validator from the markup; only the typed reference is lost.
        ''' </summary>
        Protected CustomerCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        ''' <summary>
        ''' Max-length check applies to text boxes only, which is why the CategoryID dropdown and
        ''' UseCustomerTaxCode checkbox groups lack this validator.
        ''' </summary>
        Protected CustomerCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        ''' <summary>
        ''' Record-control custom validator, typed separately from the plain CustomValidator on the
        ''' next line; both exist per field and need distinct IDs.
        ''' </summary>
        Protected CustomerCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerTitleLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Same seven-control pattern as CustomerCode, with the CustomerTitle prefix.
        ''' </summary>
        Protected CustomerTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CustomerTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CategoryID is a FieldValueDropDown, so its group has required, field-value and two
        ''' custom validators but no max-length validator.
        ''' </summary>
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FvLlsHyperLink from GalveTor.UI sits beside the CategoryID dropdown; it is the only one
        ''' of this type on the page.
        ''' </summary>
        Protected CategoryIDFvLlsHyperLink As GalveTor.UI.FvLlsHyperLink
        Protected SalesRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Field IDs such as SalesRepresantative are used exactly as spelled; the markup IDs and
        ''' any code that finds controls by name must use the same spelling.
        ''' </summary>
        Protected SalesRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SalesRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SalesRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SalesRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SalesRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SalesRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Same pattern for SupportRepresantative; its spelling must likewise match the markup.
        ''' </summary>
        Protected SupportRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SupportRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SupportRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SupportRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SupportRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SupportRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CustomerType is a text box here, not a dropdown, so it carries the max-length validator.
        ''' </summary>
        Protected CustomerType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CustomerTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected WebPasswordLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' WebPassword is declared as an ordinary FieldValueTextBox with the same validator set as
        ''' the other text fields.
        ''' </summary>
        Protected WebPassword As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected WebPasswordRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected WebPasswordTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected WebPasswordFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected WebPasswordRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected WebPasswordCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Explanations follows the same text-box pattern with its five validators.
        ''' </summary>
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CustomerSince is a text box rather than a date control; the FvDsHyperLink declared after
        ''' its validators sits beside it.
        ''' </summary>
        Protected CustomerSince As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CustomerSinceRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerSinceTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerSinceFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerSinceRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerSinceCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FvDsHyperLink appears after each of the three date-like fields: CustomerSince,
        ''' LastSaleDate and LastPaymentDate.
        ''' </summary>
        Protected CustomerSinceFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Currency, ABN, ABNBranch and the account and code IDs that follow are all text boxes
        ''' with the full five-validator set, even where the name ends in ID.
        ''' </summary>
        Protected Currency As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CurrencyRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CurrencyTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CurrencyFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CurrencyRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CurrencyCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABN As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ABNRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ABNTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ABNFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ABNRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ABNCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABNBranch As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ABNBranchRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ABNBranchTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ABNBranchFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ABNBranchRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ABNBranchCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected GLIncomeAccountIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' GLIncomeAccountID is a FieldValueTextBox, unlike CategoryID, so a value is typed in
        ''' rather than picked from a list.
        ''' </summary>
        Protected GLIncomeAccountID As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected GLIncomeAccountIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected GLIncomeAccountIDTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected GLIncomeAccountIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected GLIncomeAccountIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected GLIncomeAccountIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected TermsIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' TermsID and BankAccountID below follow the same text-box pattern as GLIncomeAccountID.
        ''' </summary>
        Protected TermsID As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected TermsIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected TermsIDTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected TermsIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected TermsIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected TermsIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected BankAccountIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected BankAccountID As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected BankAccountIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected BankAccountIDTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected BankAccountIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected BankAccountIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected BankAccountIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected TaxCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' TaxCode is a plain text field; the UseCustomerTaxCode checkbox after it has its own
        ''' group.
        ''' </summary>
        Protected TaxCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected TaxCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected TaxCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected TaxCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected TaxCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected TaxCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected UseCustomerTaxCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' A FieldValueCheckBox has no required-field or max-length validator here; only the
        ''' field-value and two custom validators follow.
        ''' </summary>
        Protected UseCustomerTaxCode As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
        Protected UseCustomerTaxCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected UseCustomerTaxCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected UseCustomerTaxCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CreditLimitLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CreditLimit, CurrentBalance, TotalDeposits and HighestInvoiceAmount are text boxes, so
        ''' any numeric check rests on the validators declared with them rather than on the control
        ''' type.
        ''' </summary>
        Protected CreditLimit As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CreditLimitRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CreditLimitTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CreditLimitFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CreditLimitRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CreditLimitCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CurrentBalanceLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CurrentBalance is editable on this page and carries the same validators as CreditLimit.
        ''' </summary>
        Protected CurrentBalance As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CurrentBalanceRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CurrentBalanceTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CurrentBalanceFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CurrentBalanceRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CurrentBalanceCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected TotalDepositsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TotalDeposits As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected TotalDepositsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected TotalDepositsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected TotalDepositsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected TotalDepositsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected TotalDepositsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected LastSaleDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' LastSaleDate is a text box followed by its validators and an FvDsHyperLink.
        ''' </summary>
        Protected LastSaleDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected LastSaleDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected LastSaleDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected LastSaleDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected LastSaleDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected LastSaleDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected LastSaleDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected LastPaymentDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' LastPaymentDate repeats the LastSaleDate layout, ending with its own FvDsHyperLink.
        ''' </summary>
        Protected LastPaymentDate As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected LastPaymentDateRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected LastPaymentDateTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected LastPaymentDateFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected LastPaymentDateRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected LastPaymentDateCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected LastPaymentDateFvDsHyperLink As GalveTor.UI.FvDsHyperLink
        Protected HighestInvoiceAmountLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' HighestInvoiceAmount is the last customer field; its group ends before the record
        ''' control declaration.
        ''' </summary>
        Protected HighestInvoiceAmount As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected HighestInvoiceAmountRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected HighestInvoiceAmountTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected HighestInvoiceAmountFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected HighestInvoiceAmountRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected HighestInvoiceAmountCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' The record control type comes from the page-specific
        ''' CyveNia.UI.Controls.EditCustomerPage namespace, which the Imports at the top also bring
        ''' in; the full name keeps it unambiguous against same-named types for other pages.
        ''' </summary>
        Protected CustomerRecordControl As CyveNia.UI.Controls.EditCustomerPage.CustomerRecordControl
        ''' <summary>
        ''' The equipment table section starts here: icon, title, paging count, search, filters,
        ''' buttons, sort headers, a repeater and the table control.
        ''' </summary>
        Protected EquipmentTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected EquipmentTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' A PagingControl paired with the Label on the next line; both are declared separately so
        ''' each can be reached by its own ID.
        ''' </summary>
        Protected EquipmentTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected EquipmentTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' The search area is a SearchTextControl with an inner TextBox and a search ThemeButton,
        ''' each declared as its own field.
        ''' </summary>
        Protected EquipmentSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected EquipmentSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected EquipmentSearchButton As GalveTor.UI.ThemeButton
        ''' <summary>
        ''' DescriptionLabel is a Literal used with the filter; the sortable header for the same
        ''' column is DescriptionLabel1, a different control with a different ID.
        ''' </summary>
        Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Filter controls are FieldValueFilterControl instances, each with a DropDownList declared
        ''' right after it.
        ''' </summary>
        Protected DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        Protected EquipmentTypeCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' EquipmentTypeCodeLabel and EquipmentTypeCodeLabel1 follow the same split as the
        ''' Description pair: one labels the filter, the other is a sort header.
        ''' </summary>
        Protected EquipmentTypeCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected EquipmentTypeCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' Add, edit, delete, save and export buttons for the equipment table are ThemeButtons
        ''' declared here; their click wiring is not in this class.
        ''' </summary>
        Protected EquipmentAddButton As GalveTor.UI.ThemeButton
        Protected EquipmentEditButton As GalveTor.UI.ThemeButton
        Protected EquipmentDeleteButton As GalveTor.UI.ThemeButton
        Protected EquipmentSaveButton As GalveTor.UI.ThemeButton
        Protected EquipmentExportButton As GalveTor.UI.ThemeButton
        ''' <summary>
        ''' Pagination is a CyveNia.UI user control, separate from the PagingControl count above.
        ''' </summary>
        Protected EquipmentPagination As CyveNia.UI.Pagination
        ''' <summary>
        ''' Each sortable column is a FieldSortControl followed by a LinkButton whose ID adds a
        ''' Button suffix; both must exist in the markup under those IDs.
        ''' </summary>
        Protected EquipmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected EquipmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The 1 suffix keeps this ID distinct from the filter Literal named DescriptionLabel.
        ''' </summary>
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
        ''' ManufaturerCodeLabel is spelled as it stands and must match the markup ID exactly.
        ''' </summary>
        Protected ManufaturerCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ManufaturerCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected DepartmentCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected LocationCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected LocationCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WorkCenterCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WorkCenterCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WarrantyStartDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyStartDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WarrantyEndDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyEndDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected WarrantyCostLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected WarrantyCostLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' WarrantyCoverageLabel is a Literal, not a FieldSortControl, so that column has no sort
        ''' header or LinkButton.
        ''' </summary>
        Protected WarrantyCoverageLabel As BaseClasses.Web.UI.WebControls.Literal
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
        ''' <summary>
        ''' ModelNotesLabel and GeneralNotesLabel are plain Literals, so those columns are not
        ''' sortable either.
        ''' </summary>
        Protected ModelNotesLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected GeneralNotesLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' A RecordRepeater whose ID ends in 0; the markup ID must include that suffix.
        ''' </summary>
        Protected EquipmentTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' Table control for equipment rows, typed from the same page-specific namespace as
        ''' CustomerRecordControl.
        ''' </summary>
        Protected EquipmentTableControl As CyveNia.UI.Controls.EditCustomerPage.EquipmentTableControl
        ''' <summary>
        ''' Page-level save and cancel buttons, separate from EquipmentSaveButton above.
        ''' </summary>
        Protected SaveButton As GalveTor.UI.ThemeButton
        Protected CancelButton As GalveTor.UI.ThemeButton
        Protected PageFooter As CyveNia.UI.Footer
        ''' <summary>
        ''' ValidationSummary1 is the only summary control declared; it sits outside the record and
        ''' table controls.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        ''' <summary>
        ''' The form and body elements are HtmlControls types, so they need runat=server with these
        ''' IDs in the markup to be assigned.
        ''' </summary>
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
        
        #End Region

        ''' <summary>
        ''' Typed access to the request's profile. It is declared Overloads, so any inherited member
        ''' with the same name and signature is hidden by this one rather than overridden.
        ''' </summary>
        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Option Strict On forces the explicit CType; it throws InvalidCastException if
                ' Context.Profile is not a DefaultProfile.
                Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Typed access to the running application object, also declared Overloads so callers in
        ''' this class get the ASP.global_asax type.
        ''' </summary>
        Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                ' CType throws InvalidCastException unless the application instance is the class
                ' compiled from Global.asax.
                Return CType(Me.Context.ApplicationInstance,ASP.global_asax)
            End Get
        End Property

        ''' <summary>
        ''' The constructor runs before ASP.NET builds the control tree, so every control field is
        ''' still Nothing while it and AddSpecialEventHookUps run.
        ''' </summary>
        Public Sub New() 
            ' The base constructor runs first, so BaseApplicationPage setup is complete before
            ' AddSpecialEventHookUps is called.
            MyBase.New

            'This call is required by the BaseClasses Page Model.
            AddSpecialEventHookUps
        End Sub

        ''' <summary>
        ''' Public and empty; any event wiring placed here runs once per page instance from the
        ''' constructor and must not touch the control fields.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

    End Class

End Namespace
