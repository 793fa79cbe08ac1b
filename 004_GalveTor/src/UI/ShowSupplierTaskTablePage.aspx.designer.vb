#Region "Using statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI.WebControls
Imports GalveTor.UI.Controls


#End Region

Namespace UI

Public Class ShowSupplierTaskTablePage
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
    ''' SupplierTaskTableIcon control.
    ''' </summary>
    Protected SupplierTaskTableIcon As BaseClasses.Web.UI.WebControls.Image
    ''' <summary>
    ''' SupplierTaskTableTitle control.
    ''' </summary>
    Protected SupplierTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierTaskTotalItems control.
    ''' </summary>
    Protected SupplierTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    ''' <summary>
    ''' SupplierTaskTotalItemsLabel control.
    ''' </summary>
    Protected SupplierTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' SupplierTaskSearchArea control.
    ''' </summary>
    Protected SupplierTaskSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    ''' <summary>
    ''' SupplierTaskSearchAreaTextBox control.
    ''' </summary>
    Protected SupplierTaskSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' SupplierTaskSearchButton control.
    ''' </summary>
    Protected SupplierTaskSearchButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SupplierCodeLabel control.
    ''' </summary>
    Protected SupplierCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierCodeFilter control.
    ''' </summary>
    Protected SupplierCodeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    ''' <summary>
    ''' SupplierCodeFilterDropDownList control.
    ''' </summary>
    Protected SupplierCodeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' SupplierTaskNewButton control.
    ''' </summary>
    Protected SupplierTaskNewButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SupplierTaskEditButton control.
    ''' </summary>
    Protected SupplierTaskEditButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SupplierTaskDeleteButton control.
    ''' </summary>
    Protected SupplierTaskDeleteButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SupplierTaskExportButton control.
    ''' </summary>
    Protected SupplierTaskExportButton As GalveTor.UI.ThemeButton
    ''' <summary>
    ''' SupplierTaskPagination control.
    ''' </summary>
    Protected SupplierTaskPagination As GalveTor.UI.Pagination
    ''' <summary>
    ''' TaskIDLabel control.
    ''' </summary>
    Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TaskIDLabelButton control.
    ''' </summary>
    Protected TaskIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TaskDateLabel control.
    ''' </summary>
    Protected TaskDateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TaskDateLabelButton control.
    ''' </summary>
    Protected TaskDateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SupplierCodeLabel1 control.
    ''' </summary>
    Protected SupplierCodeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' SupplierCodeLabel1Button control.
    ''' </summary>
    Protected SupplierCodeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' TaskDescriptionLabel1 control.
    ''' </summary>
    Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' TaskDescriptionLabel1Button control.
    ''' </summary>
    Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ExplanationsLabel control.
    ''' </summary>
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' SupplierContactLabel control.
    ''' </summary>
    Protected SupplierContactLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' SupplierContactLabelButton control.
    ''' </summary>
    Protected SupplierContactLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' PurchasingRepresentativeLabel control.
    ''' </summary>
    Protected PurchasingRepresentativeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    ''' <summary>
    ''' PurchasingRepresentativeLabelButton control.
    ''' </summary>
    Protected PurchasingRepresentativeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SupplierTaskTableControlRecordRepeater0 control.
    ''' </summary>
    Protected SupplierTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' SupplierTaskTableControl control.
    ''' </summary>
    Protected SupplierTaskTableControl As GalveTor.UI.Controls.ShowSupplierTaskTablePage.SupplierTaskTableControl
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
