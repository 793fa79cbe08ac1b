Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI.Controls.ShowProductPage

Namespace UI
''' <summary>
''' Code-behind for the read-only product view. Most columns are shown through FieldValueLiteral
''' controls, while Explanations stays an editable FieldValueTextBox with its five validators. A
''' record repeater inside ProductPictureTableControl2 lists picture rows alongside a paging control
''' and a total count.
''' </summary>
Public Class ShowProductPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

#Region " Controls "

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected ProductDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ProductDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Unlike the AddProductPage fields of the same names, these are literals: they render values,
    ''' take no input and carry no validators.
    ''' </summary>
    Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductName As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected StockCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected CustomersPartCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected CustomersPartCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected UnitCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected UnitCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ProductTypeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductType As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ShortDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ShortDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Explanations is the only editable column on this page, so it is the only one with
    ''' validators.
    ''' </summary>
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Active is shown as a literal here, not the check box used on AddProductPage.
    ''' </summary>
    Protected Active As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ProductRecordControl As GalveTor.UI.Controls.ShowProductPage.ProductRecordControl
    Protected ProductPictureTableIcon2 As BaseClasses.Web.UI.WebControls.Image
    Protected ProductPictureTableTitle2 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Paging control for the picture rows, with a Label beside it.
    ''' </summary>
    Protected ProductPictureTotalItems2 As BaseClasses.Web.UI.WebControls.PagingControl
    Protected ProductPictureTotalItems2Label As BaseClasses.Web.UI.WebControls.Label
    Protected PictureLabel1 As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Repeater holding the picture rows inside ProductPictureTableControl2.
    ''' </summary>
    Protected ProductPictureTableControl2RecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ProductPictureTableControl2 As GalveTor.UI.Controls.ShowProductPage.ProductPictureTableControl2
    ''' <summary>
    ''' OK is the only ThemeButton on this page; there is no Save or Cancel.
    ''' </summary>
    Protected OKButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    ''' <summary>
    ''' As on AddProductPage, the constructor calls a hookup method that attaches no handlers here.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Shortcut Properties"

    ''' <summary>
    ''' DefaultProfile cast; throws InvalidCastException on any other profile type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Global.asax application object, with the same cast rule.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

End Class
End Namespace
