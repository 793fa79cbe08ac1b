' Code-behind for a product edit page. It declares typed references to the page's controls and
' adds no behaviour beyond a constructor that calls an empty hook. Each product field follows one
' pattern: a Literal label, an input control and a set of validators. These sit beside a record
' control for the product and a paged, repeater-based table for product pictures. Save, Cancel,
' the footer and the validation summary are declared as fields only, and nothing in this class
' handles their events, so page behaviour comes from BaseApplicationPage and the control types
' themselves.
Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI

Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.BusinessLogicLayer


Namespace UI

''' <summary>
''' Inheriting BaseApplicationPage supplies the page lifecycle and the shared page behaviour; this
''' class contributes only control fields and the hook-up method.
''' </summary>
Public Class EditProductPage
    Inherits BaseApplicationPage

    ''' <summary>
    ''' ASP.NET assigns Protected fields like these from markup controls whose ID equals the field
    ''' name. A field whose control is absent or renamed stays Nothing at run time, so a name here
    ''' and its markup ID must change together.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected ProductDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ProductDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Every text field repeats the same set: a FieldValueTextBox with required, maximum-length,
    ''' field-value, record-control custom and plain custom validators. The set appears eight times,
    ''' from ProductCode to Explanations, and a new text field keeps the pattern only with all five
    ''' validator fields.
    ''' </summary>
    Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected StockCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected StockCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected StockCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected StockCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected StockCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected StockCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected CustomersPartCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CustomersPartCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected CustomersPartCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected CustomersPartCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected CustomersPartCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected CustomersPartCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected CustomersPartCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected UnitCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected UnitCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected UnitCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected UnitCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected UnitCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected UnitCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected UnitCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' CategoryID is a FieldValueDropDown, so unlike the text fields it has no maximum-length
    ''' validator; it keeps the required, field-value and both custom validators.
    ''' </summary>
    Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
    Protected ProductTypeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ShortDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ShortDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ShortDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ShortDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ShortDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ShortDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ShortDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Active is a FieldValueCheckBox with no required or maximum-length validator, so only the
    ''' field-value validator and the two custom validators apply to it.
    ''' </summary>
    Protected Active As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Protected ActiveFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ActiveRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ActiveCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' The record control's type is qualified under GalveTor.UI.Controls.EditProductPage, a name
    ''' separate from this page class in the UI namespace; the two EditProductPage names refer to
    ''' different things.
    ''' </summary>
    Protected ProductRecordControl As GalveTor.UI.Controls.EditProductPage.ProductRecordControl
    ''' <summary>
    ''' Fields ending in 1, together with PictureLabel, belong to the product picture table. Its
    ''' ProductPictureTotalItems1 is a PagingControl with its own Label, and its records go through
    ''' ProductPictureTableControl1RecordRepeater0.
    ''' </summary>
    Protected ProductPictureTableIcon1 As BaseClasses.Web.UI.WebControls.Image
    Protected ProductPictureTableTitle1 As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductPictureTotalItems1 As BaseClasses.Web.UI.WebControls.PagingControl
    Protected ProductPictureTotalItems1Label As BaseClasses.Web.UI.WebControls.Label
    Protected PictureLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductPictureTableControl1RecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ProductPictureTableControl1 As GalveTor.UI.Controls.EditProductPage.ProductPictureTableControl1
    ''' <summary>
    ''' SaveButton and CancelButton have no Handles clauses or handler wiring in this class.
    ''' </summary>
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' The constructor runs before ASP.NET builds the control tree, so every control field above is
    ''' still Nothing at this point. A hook added to AddSpecialEventHookUps can attach to page
    ''' events but not yet to control events.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' The body is empty, so no handlers are attached. ASP.NET creates a new page instance per
    ''' request, so anything placed here would run once per request.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

End Class

End Namespace
