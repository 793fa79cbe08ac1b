' Declares the code-behind class for the supplier list page. Its fields cover a search text box
' with its button, a category drop-down filter, new, edit, delete and export buttons, and paging
' and sort headers. Rows are shown through a SupplierTableControl from this page's
' Controls.ShowSupplierTablePage namespace. Otherwise the class has only an empty hook run at
' construction and two typed context accessors, laid out as on the supplier detail page.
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
Imports GalveTor.UI.Controls.ShowSupplierTablePage
Imports GalveTor.Utilities
#End Region

  
Namespace UI
  
''' <summary>
''' Implementing IRequiresSessionState makes ASP.NET give this page read-write session state.
''' </summary>
Public Class ShowSupplierTablePage
        Inherits GalveTor.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected SupplierTableIcon As BaseClasses.Web.UI.WebControls.Image
        Protected SupplierTableTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected SupplierTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
        Protected SupplierTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
        ''' <summary>
        ''' The search area is split across three fields, the SearchTextControl, its TextBox and the
        ''' ThemeButton, and each must match an ID in the markup.
        ''' </summary>
        Protected SupplierSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
        Protected SupplierSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
        Protected SupplierSearchButton As ThemeButton
        Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' The filter control and its DropDownList are separate fields in the same way as the
        ''' search area.
        ''' </summary>
        Protected CategoryIDFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Protected CategoryIDFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
        ''' <summary>
        ''' These four buttons are declared as fields only.
        ''' </summary>
        Protected SupplierNewButton As ThemeButton
        Protected SupplierEditButton As ThemeButton
        Protected SupplierDeleteButton As ThemeButton
        Protected SupplierExportButton As ThemeButton
        Protected SupplierPagination As Pagination
        Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupplierCodeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupplierTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupplierTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' This sort header is distinct from the CategoryIDLabel literal declared with the filter
        ''' above; the suffix 1 keeps the two IDs and field names unique.
        ''' </summary>
        Protected CategoryIDLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CategoryIDLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected PurchaseRepresantativeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected PurchaseRepresantativeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupportRepresantativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupportRepresantativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupplierTypeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected SupplierTypeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        ''' <summary>
        ''' Explanations is a plain Literal header here, so unlike the neighbouring columns it has
        ''' no sort button.
        ''' </summary>
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerSinceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected CustomerSinceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ABNLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ABNLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected ABNBranchLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
        Protected ABNBranchLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
        Protected SupplierTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
        ''' <summary>
        ''' The Global prefix makes the name resolve from the root namespace, not relative to
        ''' GalveTor.UI. The type comes from this page's own Controls namespace, so it is a different
        ''' type from any same-named control on the other supplier pages.
        ''' </summary>
        Protected SupplierTableControl As Global.GalveTor.UI.Controls.ShowSupplierTablePage.SupplierTableControl
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Section 1: Do not modify this section."

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType is needed under Option Strict On and throws InvalidCastException if the
                ' profile is not a DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                ' The cast to the compiled Global.asax class throws InvalidCastException if the
                ' application object is of another type.
                Return CType(Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property

        Public Sub New()
            MyBase.New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Empty hook run from the constructor after the base constructor; the control fields are
        ''' still Nothing when it runs.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
#End Region


End Class
  
End Namespace


#Region "Code for Showing Values"  


#End Region
