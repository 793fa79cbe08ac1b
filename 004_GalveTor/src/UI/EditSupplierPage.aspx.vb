#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports GalveTor.BusinessLogicLayer
Imports GalveTor.DataAccessLayer
Imports GalveTor.UI.Controls.EditSupplierPage
Imports GalveTor.Utilities
#End Region

  
Namespace UI
  
''' <summary>
''' Edits a supplier and its tasks, contacts and addresses. IRequiresSessionState gives read-write
''' session access, so ASP.NET locks the session and serializes concurrent requests from one
''' session.
''' </summary>
Public Class EditSupplierPage
        Inherits GalveTor.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Control fields are filled when the compiled markup builds the control tree, which
        ''' happens after this class's constructor has finished. Each of them is therefore Nothing
        ''' inside New and inside AddSpecialEventHookUps. Head1 is bound to a head element that has
        ''' runat server and the matching ID.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        ''' <summary>
        ''' ScrollCoordinates and PageSettings are declared here like the other controls, but no
        ''' member of either is read or set in this class.
        ''' </summary>
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        ''' <summary>
        ''' The dialog header is made of an icon, a title, and the caption of the SupplierCode field
        ''' that comes right after it.
        ''' </summary>
        Protected SupplierDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Each editable text field is declared with the same five validators: required, maximum
        ''' length, field value, record-control custom and custom. Every validator field must match
        ''' a markup ID, or it stays Nothing and cannot be referenced here.
        ''' </summary>
        Protected SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        ''' <summary>
        ''' Each SupplierCode validator has its own field, so code in this class can enable, disable
        ''' or inspect any one of them without touching the others. The same five-validator block
        ''' repeats for every text field, down to ABNBranch.
        ''' </summary>
        Protected SupplierCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SupplierCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SupplierCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SupplierCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SupplierCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' Each caption is a Literal named after its field with the Label suffix, and the input
        ''' that holds the value carries the bare name. Renaming one without the other breaks the
        ''' pairing with the markup.
        ''' </summary>
        Protected SupplierTitleLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierTitle As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SupplierTitleRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SupplierTitleTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SupplierTitleFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SupplierTitleRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SupplierTitleCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CategoryID is a drop-down, so it has four validators and no TextBoxMaxLengthValidator.
        ''' Adding one also needs a markup control with the matching ID.
        ''' </summary>
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FvLlsHyperLink is written without a namespace and is found through the Imports at the
        ''' top. If a second imported namespace gained a type of that name, this declaration would
        ''' be ambiguous and would no longer compile.
        ''' </summary>
        Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
        ''' <summary>
        ''' PurchaseRepresantative is spelled this way in the field, its caption and all five
        ''' validator names, and the markup IDs must match that spelling exactly.
        ''' PurchasingRepresentativeLabel in the task table is a different field, not the caption
        ''' for this box.
        ''' </summary>
        Protected PurchaseRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected PurchaseRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected PurchaseRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected PurchaseRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected PurchaseRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected PurchaseRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected PurchaseRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupportRepresantative As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SupportRepresantativeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SupportRepresantativeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SupportRepresantativeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SupportRepresantativeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SupportRepresantativeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' SupplierType is free text in a FieldValueTextBox, unlike CategoryID, which is chosen
        ''' from a FieldValueDropDown. For that reason SupplierType carries a
        ''' TextBoxMaxLengthValidator.
        ''' </summary>
        Protected SupplierTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected SupplierTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected SupplierTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected SupplierTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected SupplierTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected SupplierTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' ExplanationsLabel is the caption of the supplier's own Explanations box. The task
        ''' table's column caption is ExplanationsLabel1, because one class cannot declare two
        ''' fields with the same name.
        ''' </summary>
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' CustomerSince is a FieldValueTextBox with the usual five validators. An FvDsHyperLink
        ''' field is declared after those validators, in the same way that CategoryID's
        ''' FvLlsHyperLink follows its own.
        ''' </summary>
        Protected CustomerSince As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected CustomerSinceRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected CustomerSinceTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected CustomerSinceFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected CustomerSinceRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected CustomerSinceCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        ''' <summary>
        ''' FvDsHyperLink, like FvLlsHyperLink and ThemeButton, is an unqualified type that resolves
        ''' through the Imports.
        ''' </summary>
        Protected CustomerSinceFvDsHyperLink As FvDsHyperLink
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' ABN and ABNBranch are two separate text boxes, each with a complete validator set. A
        ''' change to the checks on one does not carry over to the other.
        ''' </summary>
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
        ''' <summary>
        ''' This is EditSupplierPage's own SupplierRecordControl type, not the ShowSupplierPage type
        ''' of the same name. The Global prefix makes the name resolve from the root namespace, not
        ''' from GalveTor.UI.
        ''' </summary>
        Protected SupplierRecordControl As Global.GalveTor.UI.Controls.EditSupplierPage.SupplierRecordControl
        ''' <summary>
        ''' The task section is declared in this order: header icon and title, a paging control with
        ''' its label, add and delete buttons, the pager, the column sort headers, the row repeater,
        ''' and finally the table control.
        ''' </summary>
        Protected SupplierTaskTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' SupplierTaskTotalItems is a PagingControl, while its companion
        ''' SupplierTaskTotalItemsLabel is a Label rather than a Literal. Their field types must
        ''' match the tags used in the markup.
        ''' </summary>
        Protected SupplierTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected SupplierTaskAddButton As ThemeButton
        Protected SupplierTaskDeleteButton As ThemeButton
        ''' <summary>
        ''' This pager's ID is Pagination, not SupplierTaskPagination as on ShowSupplierPage. The
        ''' field name and the markup ID must change together.
        ''' </summary>
        Protected Pagination As Pagination
        ''' <summary>
        ''' Every sortable column has a FieldSortControl header plus a LinkButton, whose field name
        ''' is the header's name with Button appended.
        ''' </summary>
        Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' TaskDateLabel1 and TaskDescriptionLabel1 carry the suffix 1, so their markup IDs must
        ''' end in 1 as well. The same applies to their LinkButtons.
        ''' </summary>
        Protected TaskDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' ExplanationsLabel1 is a Literal, so the task table's Explanations column has no sort
        ''' control declared.
        ''' </summary>
        Protected ExplanationsLabel1 As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupplierContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' PurchasingRepresentativeLabel is a sort header in the task table. It is separate from
        ''' PurchaseRepresantativeLabel on the supplier form, so keep the two apart when renaming.
        ''' </summary>
        Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PurchasingRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' The repeater ID ends in 0. The repeater and the table control after it are matched to
        ''' the markup by ID, so renaming either one needs the markup changed too.
        ''' </summary>
        Protected SupplierTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' This field is declared with Global and the full path, like SupplierRecordControl, so it
        ''' binds to the EditSupplierPage control type and not to a same-named type in another
        ''' namespace.
        ''' </summary>
        Protected SupplierTaskTableControl As Global.GalveTor.UI.Controls.EditSupplierPage.SupplierTaskTableControl
        ''' <summary>
        ''' The contact section follows the same layout as the task section. The one difference is
        ''' that no pager field is declared here, so only the task table has a Pagination field on
        ''' this page.
        ''' </summary>
        Protected SupplierContactTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierContactTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierContactTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected SupplierContactAddButton As ThemeButton
        Protected SupplierContactDeleteButton As ThemeButton
        Protected ContactNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ContactNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PositionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PositionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' TelephoneLabel and FaxLabel are the contact table's headers. The address table's headers
        ''' for the same columns are TelephoneLabel1 and FaxLabel1, because field names must be
        ''' unique within the class.
        ''' </summary>
        Protected TelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected FaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected FaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected EmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected EmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' NotesLabel is a Literal, so no sort control is declared for the contact table's Notes
        ''' column.
        ''' </summary>
        Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected SupplierContactTableControl As Global.GalveTor.UI.Controls.EditSupplierPage.SupplierContactTableControl
        ''' <summary>
        ''' The address section repeats the contact layout without a pager. Its ZipCode, City and
        ''' State columns appear only in this table.
        ''' </summary>
        Protected SupplierAddressTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierAddressTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierAddressTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierAddressTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected SupplierAddressAddButton As ThemeButton
        Protected SupplierAddressDeleteButton As ThemeButton
        Protected AddressTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected AddressTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected StreetLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected StreetLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected Street2Label1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected Street2Label1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TelephoneLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TelephoneLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected FaxLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected FaxLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ZipCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ZipCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' Each of the three table sections has its own repeater with the suffix 0, and each is
        ''' declared just before the table control of that section.
        ''' </summary>
        Protected SupplierAddressTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected SupplierAddressTableControl As Global.GalveTor.UI.Controls.EditSupplierPage.SupplierAddressTableControl
        ''' <summary>
        ''' SaveButton and CancelButton are ThemeButton fields, like the add and delete buttons of
        ''' the tables. No click handler for any of these buttons is declared in this class.
        ''' </summary>
        Protected SaveButton As ThemeButton
        Protected CancelButton As ThemeButton
        Protected PageFooter As Footer
        ''' <summary>
        ''' ValidationSummary1 is the only summary control declared on the page. It sits outside the
        ''' three table sections.
        ''' </summary>
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        ''' <summary>
        ''' Form1 is the server-side form. ASP.NET requires the controls that post back, including
        ''' the buttons and validators above, to render inside a server form.
        ''' </summary>
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        ''' <summary>
        ''' Body1 is bound to a body element that has runat server and the matching ID. Like Head1,
        ''' it is Nothing until the control tree is built.
        ''' </summary>
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' A new page instance is built for every request, so this runs per request and before
        ''' Init. MyBase.New must come first so the base page exists before any hook-up runs.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' Handlers added inside AddSpecialEventHookUps run while every control field is still
            ' Nothing. Only events of the page itself can be attached there; controls must be
            ' reached later in the lifecycle.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The constructor calls this on every instance, so handlers attached here are in place
        ''' before the page lifecycle begins.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
        
        ''' <summary>
        ''' Yields Nothing when Context.Profile is Nothing. Any profile that is not a DefaultProfile
        ''' throws InvalidCastException.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Context is read on every access, so the value belongs to the current request and
                ' nothing is cached on the page.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Throws InvalidCastException unless the running application object is an ASP.global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                ' The application object is fetched from Context on each call, and no reference to
                ' it is kept in a field of this page.
                Return CType(Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property
#End Region


End Class
  
End Namespace


#Region "Code for Editable Page ~ Editable Page"  

#End Region
