' Declares the code-behind class for a page that adds a customer record. The same form also lists
' equipment rows in a table that can be searched, filtered, sorted and paged. The class holds no
' logic of its own. Its constructor runs an empty hook method, and two properties give typed
' access to the request's profile and application objects. Everything else is one protected field
' per server control. Customer inputs are grouped field by field, each with a caption and a stack
' of validators, and the record control and table control are declared with types from a namespace
' specific to this page.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI
Imports CyveNia.BusinessLogicLayer

#End Region

  
Namespace UI

#Region "Section 1: Do not modify this section."

''' <summary>
''' Inherits the shared page behaviour from BaseApplicationPage. IRequiresSessionState is a marker
''' interface with no members; implementing it tells ASP.NET that handling this page needs read and
''' write access to session state.
''' </summary>
Public Class AddCustomerPage
        Inherits BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Calls AddSpecialEventHookUps while the page object is being constructed. This is before
    ''' ASP.NET builds the control tree or raises Init and Load, so handlers attached there are in
    ''' place for every page event.
    ''' </summary>
    Public Sub New()
    
        Me.AddSpecialEventHookUps()
    
    End Sub

    ''' <summary>
    ''' Currently empty, so construction has no side effects. Any code added here runs for every
    ''' request that creates this page, and every control field is still Nothing at that point.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    
    End Sub

    ''' <summary>
    ''' Casts the current HttpContext profile to DefaultProfile with CType. It throws
    ''' InvalidCastException if profiles are configured with a different profile class, and returns
    ''' Nothing when the context's profile is Nothing.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Casts the running HttpApplication to ASP.global_asax, the class ASP.NET compiles from the
    ''' application's Global.asax, so members declared there can be reached with type checking. The
    ''' cast throws if the application object is of some other type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,ASP.global_asax)
        End Get
    End Property

#Region "Control variables"

    
        ''' <summary>
        ''' ASP.NET fills these fields when it builds the page from its markup, matching each
        ''' protected field to the control whose ID has the same name. If a field or a control ID is
        ''' renamed without the other, that field stays Nothing at run time.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        
        Protected ScrollCoordinates As ScrollCoordinates
    
        Protected PageSettings As BasePageSettings
    
        Protected SkipNavigationLinks As HyperLink
    
        Protected PageHeader As Header
    
        Protected Menu As Menu
    
        Protected CustomerDialogIcon As Image
    
        Protected CustomerDialogTitle As Literal
        
        ''' <summary>
        ''' Each customer field follows the same pattern: a Literal caption, then the input control,
        ''' then validators in this order: required, maximum length, field value, record-control
        ''' custom and plain custom. A new field should copy a whole group and keep the same naming
        ''' prefix for every member.
        ''' </summary>
        Protected CustomerCodeLabel As Literal
        Protected CustomerCode As FieldValueTextBox
        Protected CustomerCodeRequiredFieldValidator As RequiredFieldValidator
        Protected CustomerCodeTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CustomerCodeFieldValueValidator As FieldValueValidator
        Protected CustomerCodeRecordControlCustomValidator As RecordControlCustomValidator
        Protected CustomerCodeCustomValidator As CustomValidator
        
        Protected CustomerTitleLabel As Literal
        Protected CustomerTitle As FieldValueTextBox
        Protected CustomerTitleRequiredFieldValidator As RequiredFieldValidator
        Protected CustomerTitleTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CustomerTitleFieldValueValidator As FieldValueValidator
        Protected CustomerTitleRecordControlCustomValidator As RecordControlCustomValidator
        Protected CustomerTitleCustomValidator As CustomValidator
        
        Protected CategoryIDLabel As Literal
        ''' <summary>
        ''' CategoryID is a drop-down rather than a text box, so its group has no
        ''' TextBoxMaxLengthValidator. It is also the only customer field with an FvLlsHyperLink
        ''' after its validators.
        ''' </summary>
        Protected CategoryID As FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As RecordControlCustomValidator
        Protected CategoryIDCustomValidator As CustomValidator
        Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
        
        Protected SalesRepresantativeLabel As Literal
        Protected SalesRepresantative As FieldValueTextBox
        Protected SalesRepresantativeRequiredFieldValidator As RequiredFieldValidator
        Protected SalesRepresantativeTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected SalesRepresantativeFieldValueValidator As FieldValueValidator
        Protected SalesRepresantativeRecordControlCustomValidator As RecordControlCustomValidator
        Protected SalesRepresantativeCustomValidator As CustomValidator
        
        Protected SupportRepresantativeLabel As Literal
        Protected SupportRepresantative As FieldValueTextBox
        Protected SupportRepresantativeRequiredFieldValidator As RequiredFieldValidator
        Protected SupportRepresantativeTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected SupportRepresantativeFieldValueValidator As FieldValueValidator
        Protected SupportRepresantativeRecordControlCustomValidator As RecordControlCustomValidator
        Protected SupportRepresantativeCustomValidator As CustomValidator
        
        Protected CustomerTypeLabel As Literal
        Protected CustomerType As FieldValueTextBox
        Protected CustomerTypeRequiredFieldValidator As RequiredFieldValidator
        Protected CustomerTypeTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CustomerTypeFieldValueValidator As FieldValueValidator
        Protected CustomerTypeRecordControlCustomValidator As RecordControlCustomValidator
        Protected CustomerTypeCustomValidator As CustomValidator
        
        Protected WebPasswordLabel As Literal
        Protected WebPassword As FieldValueTextBox
        Protected WebPasswordRequiredFieldValidator As RequiredFieldValidator
        Protected WebPasswordTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected WebPasswordFieldValueValidator As FieldValueValidator
        Protected WebPasswordRecordControlCustomValidator As RecordControlCustomValidator
        Protected WebPasswordCustomValidator As CustomValidator
        
        Protected ExplanationsLabel As Literal
        Protected Explanations As FieldValueTextBox
        Protected ExplanationsRequiredFieldValidator As RequiredFieldValidator
        Protected ExplanationsTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected ExplanationsFieldValueValidator As FieldValueValidator
        Protected ExplanationsRecordControlCustomValidator As RecordControlCustomValidator
        Protected ExplanationsCustomValidator As CustomValidator
        
        Protected CustomerSinceLabel As Literal
        ''' <summary>
        ''' CustomerSince, LastSaleDate and LastPaymentDate each end their group with an
        ''' FvDsHyperLink; no other customer field declares one.
        ''' </summary>
        Protected CustomerSince As FieldValueTextBox
        Protected CustomerSinceRequiredFieldValidator As RequiredFieldValidator
        Protected CustomerSinceTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CustomerSinceFieldValueValidator As FieldValueValidator
        Protected CustomerSinceRecordControlCustomValidator As RecordControlCustomValidator
        Protected CustomerSinceCustomValidator As CustomValidator
        Protected CustomerSinceFvDsHyperLink As FvDsHyperLink
        
        Protected CurrencyLabel As Literal
        Protected Currency As FieldValueTextBox
        Protected CurrencyRequiredFieldValidator As RequiredFieldValidator
        Protected CurrencyTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CurrencyFieldValueValidator As FieldValueValidator
        Protected CurrencyRecordControlCustomValidator As RecordControlCustomValidator
        Protected CurrencyCustomValidator As CustomValidator
        
        Protected ABNLabel As Literal
        Protected ABN As FieldValueTextBox
        Protected ABNRequiredFieldValidator As RequiredFieldValidator
        Protected ABNTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected ABNFieldValueValidator As FieldValueValidator
        Protected ABNRecordControlCustomValidator As RecordControlCustomValidator
        Protected ABNCustomValidator As CustomValidator
        
        Protected ABNBranchLabel As Literal
        Protected ABNBranch As FieldValueTextBox
        Protected ABNBranchRequiredFieldValidator As RequiredFieldValidator
        Protected ABNBranchTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected ABNBranchFieldValueValidator As FieldValueValidator
        Protected ABNBranchRecordControlCustomValidator As RecordControlCustomValidator
        Protected ABNBranchCustomValidator As CustomValidator
        
        Protected GLIncomeAccountIDLabel As Literal
        Protected GLIncomeAccountID As FieldValueTextBox
        Protected GLIncomeAccountIDRequiredFieldValidator As RequiredFieldValidator
        Protected GLIncomeAccountIDTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected GLIncomeAccountIDFieldValueValidator As FieldValueValidator
        Protected GLIncomeAccountIDRecordControlCustomValidator As RecordControlCustomValidator
        Protected GLIncomeAccountIDCustomValidator As CustomValidator
        
        Protected TermsIDLabel As Literal
        Protected TermsID As FieldValueTextBox
        Protected TermsIDRequiredFieldValidator As RequiredFieldValidator
        Protected TermsIDTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected TermsIDFieldValueValidator As FieldValueValidator
        Protected TermsIDRecordControlCustomValidator As RecordControlCustomValidator
        Protected TermsIDCustomValidator As CustomValidator
        
        Protected BankAccountIDLabel As Literal
        Protected BankAccountID As FieldValueTextBox
        Protected BankAccountIDRequiredFieldValidator As RequiredFieldValidator
        Protected BankAccountIDTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected BankAccountIDFieldValueValidator As FieldValueValidator
        Protected BankAccountIDRecordControlCustomValidator As RecordControlCustomValidator
        Protected BankAccountIDCustomValidator As CustomValidator
        
        Protected TaxCodeLabel As Literal
        Protected TaxCode As FieldValueTextBox
        Protected TaxCodeRequiredFieldValidator As RequiredFieldValidator
        Protected TaxCodeTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected TaxCodeFieldValueValidator As FieldValueValidator
        Protected TaxCodeRecordControlCustomValidator As RecordControlCustomValidator
        Protected TaxCodeCustomValidator As CustomValidator
        
        Protected UseCustomerTaxCodeLabel As Literal
        ''' <summary>
        ''' UseCustomerTaxCode is a check box, so its group has neither a required-field validator
        ''' nor a maximum-length validator. It keeps only the field-value validator and the two
        ''' custom validators.
        ''' </summary>
        Protected UseCustomerTaxCode As FieldValueCheckBox
        Protected UseCustomerTaxCodeFieldValueValidator As FieldValueValidator
        Protected UseCustomerTaxCodeRecordControlCustomValidator As RecordControlCustomValidator
        Protected UseCustomerTaxCodeCustomValidator As CustomValidator
        
        Protected CreditLimitLabel As Literal
        Protected CreditLimit As FieldValueTextBox
        Protected CreditLimitRequiredFieldValidator As RequiredFieldValidator
        Protected CreditLimitTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CreditLimitFieldValueValidator As FieldValueValidator
        Protected CreditLimitRecordControlCustomValidator As RecordControlCustomValidator
        Protected CreditLimitCustomValidator As CustomValidator
        
        Protected CurrentBalanceLabel As Literal
        Protected CurrentBalance As FieldValueTextBox
        Protected CurrentBalanceRequiredFieldValidator As RequiredFieldValidator
        Protected CurrentBalanceTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected CurrentBalanceFieldValueValidator As FieldValueValidator
        Protected CurrentBalanceRecordControlCustomValidator As RecordControlCustomValidator
        Protected CurrentBalanceCustomValidator As CustomValidator
        
        Protected TotalDepositsLabel As Literal
        Protected TotalDeposits As FieldValueTextBox
        Protected TotalDepositsRequiredFieldValidator As RequiredFieldValidator
        Protected TotalDepositsTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected TotalDepositsFieldValueValidator As FieldValueValidator
        Protected TotalDepositsRecordControlCustomValidator As RecordControlCustomValidator
        Protected TotalDepositsCustomValidator As CustomValidator
        
        Protected LastSaleDateLabel As Literal
        Protected LastSaleDate As FieldValueTextBox
        Protected LastSaleDateRequiredFieldValidator As RequiredFieldValidator
        Protected LastSaleDateTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected LastSaleDateFieldValueValidator As FieldValueValidator
        Protected LastSaleDateRecordControlCustomValidator As RecordControlCustomValidator
        Protected LastSaleDateCustomValidator As CustomValidator
        Protected LastSaleDateFvDsHyperLink As FvDsHyperLink
        
        Protected LastPaymentDateLabel As Literal
        Protected LastPaymentDate As FieldValueTextBox
        Protected LastPaymentDateRequiredFieldValidator As RequiredFieldValidator
        Protected LastPaymentDateTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected LastPaymentDateFieldValueValidator As FieldValueValidator
        Protected LastPaymentDateRecordControlCustomValidator As RecordControlCustomValidator
        Protected LastPaymentDateCustomValidator As CustomValidator
        Protected LastPaymentDateFvDsHyperLink As FvDsHyperLink
        
        Protected HighestInvoiceAmountLabel As Literal
        Protected HighestInvoiceAmount As FieldValueTextBox
        Protected HighestInvoiceAmountRequiredFieldValidator As RequiredFieldValidator
        Protected HighestInvoiceAmountTextBoxMaxLengthValidator As TextBoxMaxLengthValidator
        Protected HighestInvoiceAmountFieldValueValidator As FieldValueValidator
        Protected HighestInvoiceAmountRecordControlCustomValidator As RecordControlCustomValidator
        Protected HighestInvoiceAmountCustomValidator As CustomValidator
        
        ''' <summary>
        ''' The record control type comes from the CyveNia.UI.Controls.AddCustomerPage namespace.
        ''' Controls of the same name under another page's namespace are different types and cannot
        ''' be swapped in.
        ''' </summary>
        Protected CustomerRecordControl As CyveNia.UI.Controls.AddCustomerPage.CustomerRecordControl
    
        ''' <summary>
        ''' From here on, the fields belong to the equipment table on the same page. They cover its
        ''' icon and title, the total item count, a free-text search box with its button, and two
        ''' drop-down filters. They also cover the add, delete and export buttons and the pagination
        ''' control.
        ''' </summary>
        Protected EquipmentTableIcon As Image
        
        Protected EquipmentTableTitle As Literal
        
        Protected EquipmentTotalItems As PagingControl
        
        Protected EquipmentTotalItemsLabel As Label
        
        Protected EquipmentSearchArea As SearchTextControl
        Protected EquipmentSearchAreaTextBox As TextBox
        Protected EquipmentSearchButton As ThemeButton
        
        ''' <summary>
        ''' DescriptionLabel and EquipmentTypeCodeLabel caption the filters. The column headers for
        ''' the same data are declared later as DescriptionLabel1 and EquipmentTypeCodeLabel1,
        ''' because control IDs on one page must be unique.
        ''' </summary>
        Protected DescriptionLabel As Literal
        Protected DescriptionFilter As FieldValueFilterControl
        Protected DescriptionFilterDropDownList As DropDownList
        
        Protected EquipmentTypeCodeLabel As Literal
        Protected EquipmentTypeCodeFilter As FieldValueFilterControl
        Protected EquipmentTypeCodeFilterDropDownList As DropDownList
        
        Protected EquipmentAddButton As ThemeButton
        
        Protected EquipmentDeleteButton As ThemeButton
        
        Protected EquipmentExportButton As ThemeButton
        
        Protected EquipmentPagination As Pagination
        
        ''' <summary>
        ''' Each sortable column header is a FieldSortControl paired with a LinkButton whose name
        ''' adds the Button suffix. The suffix must be kept, because these fields bind to controls
        ''' by ID.
        ''' </summary>
        Protected EquipmentCodeLabel As FieldSortControl
        Protected EquipmentCodeLabelButton As LinkButton
        
        Protected DescriptionLabel1 As FieldSortControl
        Protected DescriptionLabel1Button As LinkButton
        
        Protected EquipmentTypeCodeLabel1 As FieldSortControl
        Protected EquipmentTypeCodeLabel1Button As LinkButton
        
        Protected ResourceGroupCodeLabel As FieldSortControl
        Protected ResourceGroupCodeLabelButton As LinkButton
        
        Protected GroupCodeLabel As FieldSortControl
        Protected GroupCodeLabelButton As LinkButton
        
        Protected StatusLabel As FieldSortControl
        Protected StatusLabelButton As LinkButton
        
        Protected ManufaturerCodeLabel As FieldSortControl
        Protected ManufaturerCodeLabelButton As LinkButton
        
        Protected DepartmentCodeLabel As FieldSortControl
        Protected DepartmentCodeLabelButton As LinkButton
        
        Protected LocationCodeLabel As FieldSortControl
        Protected LocationCodeLabelButton As LinkButton
        
        Protected WorkCenterCodeLabel As FieldSortControl
        Protected WorkCenterCodeLabelButton As LinkButton
        
        Protected WarrantyStartDateLabel As FieldSortControl
        Protected WarrantyStartDateLabelButton As LinkButton
        
        Protected WarrantyEndDateLabel As FieldSortControl
        Protected WarrantyEndDateLabelButton As LinkButton
        
        Protected WarrantyCostLabel As FieldSortControl
        Protected WarrantyCostLabelButton As LinkButton
        
        ''' <summary>
        ''' WarrantyCoverageLabel, ModelNotesLabel and GeneralNotesLabel are plain Literal headers
        ''' with no LinkButton, so those three columns have no sort header.
        ''' </summary>
        Protected WarrantyCoverageLabel As Literal
        
        Protected ModelLabel As FieldSortControl
        Protected ModelLabelButton As LinkButton
        
        Protected ModelYearLabel As FieldSortControl
        Protected ModelYearLabelButton As LinkButton
        
        Protected SerialNoLabel As FieldSortControl
        Protected SerialNoLabelButton As LinkButton
        
        Protected PurchaseDateLabel As FieldSortControl
        Protected PurchaseDateLabelButton As LinkButton
        
        Protected PurchaseAmountLabel As FieldSortControl
        Protected PurchaseAmountLabelButton As LinkButton
        
        Protected VendorLabel As FieldSortControl
        Protected VendorLabelButton As LinkButton
        
        Protected ModelNotesLabel As Literal
        
        Protected GeneralNotesLabel As Literal
        
        ''' <summary>
        ''' The repeater sits inside EquipmentTableControl. Like CustomerRecordControl, that
        ''' control's type comes from the page-specific CyveNia.UI.Controls.AddCustomerPage
        ''' namespace.
        ''' </summary>
        Protected EquipmentTableControlRecordRepeater0 As RecordRepeater
        Protected EquipmentTableControl As CyveNia.UI.Controls.AddCustomerPage.EquipmentTableControl
        
        Protected SaveButton As ThemeButton
        
        Protected CancelButton As ThemeButton
        
        Protected PageFooter As Footer
        
        ''' <summary>
        ''' ValidationSummary1 can gather the messages of the validators declared above into one
        ''' list on the page.
        ''' </summary>
        Protected ValidationSummary1 As ValidationSummary
        
        ''' <summary>
        ''' Form1 and Body1 give code access to the page's form and body elements; they bind by ID
        ''' like the other fields.
        ''' </summary>
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
        
#End Region

End Class
    
#End Region

  
End Namespace
