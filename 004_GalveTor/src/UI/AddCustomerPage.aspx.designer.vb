Option Strict On
Option Explicit On

Namespace UI
Partial Public Class AddCustomerPage

	 Implements System.Web.SessionState.IRequiresSessionState

	
	Protected Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
	
	Protected ScrollCoordinates As Global.BaseClasses.Web.UI.WebControls.ScrollCoordinates
	
	Protected PageSettings As Global.BaseClasses.Web.UI.WebControls.BasePageSettings
	
	Protected CustomerDialogIcon As Global.BaseClasses.Web.UI.WebControls.Image
	
	Protected CustomerDialogTitle As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerCodeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerCode As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected CustomerCodeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected CustomerCodeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected CustomerCodeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected CustomerCodeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected CustomerCodeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CustomerTitleLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerTitle As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected CustomerTitleRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected CustomerTitleTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected CustomerTitleFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected CustomerTitleRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected CustomerTitleCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CategoryIDLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CategoryID As Global.BaseClasses.Web.UI.WebControls.FieldValueDropDown
	
	Protected CategoryIDRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected CategoryIDFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected CategoryIDRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected CategoryIDCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
	
	Protected SalesRepresantativeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected SalesRepresantative As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected SalesRepresantativeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected SalesRepresantativeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected SalesRepresantativeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected SalesRepresantativeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected SalesRepresantativeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected SupportRepresantativeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected SupportRepresantative As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected SupportRepresantativeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected SupportRepresantativeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected SupportRepresantativeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected SupportRepresantativeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected SupportRepresantativeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CustomerTypeLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerType As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected CustomerTypeRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected CustomerTypeTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected CustomerTypeFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected CustomerTypeRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected CustomerTypeCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected ExplanationsLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected Explanations As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected ExplanationsRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected ExplanationsTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected ExplanationsFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected ExplanationsRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected ExplanationsCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CustomerSinceLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerSince As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected CustomerSinceRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected CustomerSinceTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected CustomerSinceFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected CustomerSinceRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected CustomerSinceCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CustomerSinceFvDsHyperLink As FvDsHyperLink
	
	Protected ABNLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected ABN As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected ABNRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected ABNTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected ABNFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected ABNRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected ABNCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected ABNBranchLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected ABNBranch As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
	
	Protected ABNBranchRequiredFieldValidator As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	
	Protected ABNBranchTextBoxMaxLengthValidator As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
	
	Protected ABNBranchFieldValueValidator As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
	
	Protected ABNBranchRecordControlCustomValidator As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
	
	Protected ABNBranchCustomValidator As Global.BaseClasses.Web.UI.WebControls.CustomValidator
	
	Protected CustomerRecordControl As GalveTor.UI.Controls.AddCustomerPage.CustomerRecordControl
	
	Protected CustomerTaskTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
	
	Protected CustomerTaskTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerTaskTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
	
	Protected CustomerTaskTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
	
	Protected CustomerTaskAddButton As ThemeButton
	
	Protected CustomerTaskDeleteButton As ThemeButton
	
	Protected Pagination As Pagination
	
	Protected TaskIDLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected TaskIDLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected TaskDateLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected TaskDateLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected TaskDescriptionLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected TaskDescriptionLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected ExplanationsLabel1 As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerContactLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected CustomerContactLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected SalesRepresentativeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected SalesRepresentativeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected CustomerTaskTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
	
	Protected CustomerTaskTableControl As GalveTor.UI.Controls.AddCustomerPage.CustomerTaskTableControl
	
	Protected CustomerContactTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
	
	Protected CustomerContactTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerContactTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
	
	Protected CustomerContactTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
	
	Protected CustomerContactAddButton As ThemeButton
	
	Protected CustomerContactDeleteButton As ThemeButton
	
	Protected ContactNameLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected ContactNameLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected PositionLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected PositionLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected TelephoneLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected TelephoneLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected EmailLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected EmailLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected NotesLabel As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerContactTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
	
	Protected CustomerContactTableControl As GalveTor.UI.Controls.AddCustomerPage.CustomerContactTableControl
	
	Protected CustomerAddressTableIcon As Global.BaseClasses.Web.UI.WebControls.Image
	
	Protected CustomerAddressTableTitle As Global.BaseClasses.Web.UI.WebControls.Literal
	
	Protected CustomerAddressTotalItems As Global.BaseClasses.Web.UI.WebControls.PagingControl
	
	Protected CustomerAddressTotalItemsLabel As Global.BaseClasses.Web.UI.WebControls.Label
	
	Protected CustomerAddressAddButton As ThemeButton
	
	Protected CustomerAddressDeleteButton As ThemeButton
	
	Protected AddressTitleLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected AddressTitleLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected StreetLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected StreetLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected Street2Label1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected Street2Label1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected TelephoneLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected TelephoneLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected FaxLabel1 As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected FaxLabel1Button As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected ZipCodeLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected ZipCodeLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected CityLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected CityLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected StateLabel As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
	
	Protected StateLabelButton As Global.BaseClasses.Web.UI.WebControls.LinkButton
	
	Protected CustomerAddressTableControlRecordRepeater0 As Global.BaseClasses.Web.UI.WebControls.RecordRepeater
	
	Protected CustomerAddressTableControl As GalveTor.UI.Controls.AddCustomerPage.CustomerAddressTableControl
	
	Protected SaveButton As ThemeButton
	
	Protected CancelButton As ThemeButton
	
	Protected PageFooter As Footer
	
	Protected ValidationSummary1 As Global.BaseClasses.Web.UI.WebControls.ValidationSummary
	
	Protected Form1 As Global.System.Web.UI.HtmlControls.HtmlForm
	
	Protected Body1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
	
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property
End Class
End Namespace
