' Declares the code-behind class for a supplier display page. Beyond construction and two typed
' context accessors it has no behaviour of its own. Its protected fields give code access to
' server controls declared in the markup. They fall into a single-record block, which has
' label/value literals and an Explanations text box with its validators. They also cover three
' table blocks, for tasks, contacts and addresses, each built from a title, a total-items paging
' control, sort headers and a record repeater. The control types come from the page's own
' Controls.ShowSupplierPage namespace imported below.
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
Imports GalveTor.UI.Controls.ShowSupplierPage
Imports GalveTor.Utilities
#End Region

  
Namespace UI
  
''' <summary>
''' Implementing the marker interface IRequiresSessionState makes ASP.NET load read-write session
''' state for requests to this page, so code reached from it can both read and write Session.
''' </summary>
Public Class ShowSupplierPage
        Inherits GalveTor.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Each protected field is linked to its control by name, so a field must keep exactly the
        ''' ID used in the markup; if either side is renamed alone, the field stays Nothing at run
        ''' time.
        ''' </summary>
        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SupplierDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SupplierTitleLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierTitle As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected PurchaseRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected PurchaseRepresantative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupportRepresantative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SupplierTypeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierType As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' Explanations is the only record value declared as a text box rather than a literal, and
        ''' it is the only one with validators: required, maximum length, field value, record-level
        ''' custom and plain custom, in the five fields that follow.
        ''' </summary>
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerSince As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABN As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected ABNBranch As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' The Global prefix makes the name resolve from the root namespace, so inside the
        ''' enclosing UI namespace it still picks this page's own SupplierRecordControl type.
        ''' </summary>
        Protected SupplierRecordControl As Global.GalveTor.UI.Controls.ShowSupplierPage.SupplierRecordControl
        Protected SupplierTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' Pagination, and later ThemeButton and Footer, are written without a namespace and
        ''' resolve through the Imports at the top; of the three tables only the task table has a
        ''' Pagination field.
        ''' </summary>
        Protected SupplierTaskPagination As Pagination
        ''' <summary>
        ''' Sortable columns come as a FieldSortControl plus a LinkButton with the same name and a
        ''' Button suffix, and both IDs must exist in the markup; ExplanationsLabel1 and NotesLabel
        ''' are plain literals, so those columns have no sort button.
        ''' </summary>
        Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaskDateLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDateLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ExplanationsLabel1 As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupplierContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PurchasingRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupplierTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The table controls here, like the record control, are typed from this page's Controls
        ''' namespace, so each is a different type from any same-named table control on the other
        ''' supplier pages.
        ''' </summary>
        Protected SupplierTaskTableControl As Global.GalveTor.UI.Controls.ShowSupplierPage.SupplierTaskTableControl
        Protected SupplierContactTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierContactTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        Protected ContactNameLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ContactNameLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PositionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PositionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected TelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected TelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected FaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected FaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected EmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected EmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected NotesLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierContactTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected SupplierContactTableControl As Global.GalveTor.UI.Controls.ShowSupplierPage.SupplierContactTableControl
        Protected SupplierAddressTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierAddressTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierAddressTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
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
        Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupplierAddressTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        Protected SupplierAddressTableControl As Global.GalveTor.UI.Controls.ShowSupplierPage.SupplierAddressTableControl
        ''' <summary>
        ''' OKButton is the only button field this page declares.
        ''' </summary>
        Protected OKButton As ThemeButton
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' MyBase.New runs the base page constructor first, so anything done in the hook below
        ''' already sees the base class initialised.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook called from the constructor. Code added here runs before the control tree is
        ''' built, so the control fields above are still Nothing at that point.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
        
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Option Strict On forbids implicit narrowing, so the explicit CType is required;
                ' it throws InvalidCastException when the profile object is not a DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                ' Gives typed access to members declared in Global.asax without a cast at each
                ' use; the cast throws InvalidCastException if the application object is of
                ' another type.
                Return CType(Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property
#End Region


End Class
  
End Namespace
