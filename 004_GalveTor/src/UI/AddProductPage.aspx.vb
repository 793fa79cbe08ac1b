Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI.Controls.AddProductPage

Namespace UI
''' <summary>
''' Code-behind for the product entry form. Each editable product column gets a Literal caption, an
''' input control and a set of validators. ASP.NET fills every Protected field below from the page
''' control whose ID matches the field name. Implementing the marker interface IRequiresSessionState
''' gives the page read and write access to session state during each request.
''' </summary>
Public Class AddProductPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

#Region " Controls "

    ''' <summary>
    ''' If the page has no control with this ID, the field stays Nothing; the same holds for every
    ''' field in this region.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected ProductDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected ProductDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' ProductCode sets the pattern that most text columns here follow: a Literal caption, a
    ''' FieldValueTextBox for input, and five validators named after the column (required, max
    ''' length, field value, record control custom and plain custom).
    ''' </summary>
    Protected ProductCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductCode As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductCodeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductCodeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductCodeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductCodeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductCodeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ProductNameLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' ProductName repeats the full text-box pattern, so a change to one column's validation
    ''' usually has to be mirrored on the others.
    ''' </summary>
    Protected ProductName As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductNameRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductNameTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductNameFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductNameRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductNameCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected CategoryIDLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' CategoryID is picked from a FieldValueDropDown rather than typed. It therefore has no
    ''' TextBoxMaxLengthValidator but keeps the other four validators.
    ''' </summary>
    Protected CategoryID As BaseClasses.Web.UI.WebControls.FieldValueDropDown
    Protected CategoryIDRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected CategoryIDFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected CategoryIDRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected CategoryIDCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' This FvLlsHyperLink is declared only beside CategoryID. Its type name is unqualified, so it
    ''' resolves through the Imports or the enclosing UI namespace.
    ''' </summary>
    Protected CategoryIDFvLlsHyperLink As FvLlsHyperLink
    Protected StockCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' StockCode, CustomersPartCode, UnitCode, ProductType, DepartmentNo and ShortDescription below
    ''' all use the same label, text box and five-validator layout.
    ''' </summary>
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
    Protected ProductTypeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ProductType As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ProductTypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ProductTypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ProductTypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ProductTypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ProductTypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected DepartmentNoLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DepartmentNo As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected DepartmentNoRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected DepartmentNoTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected DepartmentNoFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected DepartmentNoRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected DepartmentNoCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ShortDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected ShortDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ShortDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ShortDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ShortDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ShortDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ShortDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Explanations has the same five validators here; ShowProductPage also keeps it as an editable
    ''' text box.
    ''' </summary>
    Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected ExplanationsRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected ExplanationsTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected ExplanationsFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ExplanationsRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ExplanationsCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Active is a FieldValueCheckBox, so it has no required or max-length validator. Only the
    ''' field-value and two custom validators apply.
    ''' </summary>
    Protected Active As BaseClasses.Web.UI.WebControls.FieldValueCheckBox
    Protected ActiveFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected ActiveRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected ActiveCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' Record control that groups the field controls above. Its type is the ProductRecordControl
    ''' from GalveTor.UI.Controls.AddProductPage, which is a different class from the one of the
    ''' same name on ShowProductPage.
    ''' </summary>
    Protected ProductRecordControl As GalveTor.UI.Controls.AddProductPage.ProductRecordControl
    ''' <summary>
    ''' Save and Cancel are ThemeButton user controls, and each one exposes its inner LinkButton
    ''' through the Button property.
    ''' </summary>
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    ''' <summary>
    ''' Summary control that gathers the messages of the validators declared above.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    ''' <summary>
    ''' The constructor runs before the control tree is built. At that point the control fields are
    ''' still Nothing, so AddSpecialEventHookUps can attach handlers but must not touch the
    ''' controls.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Hook point for extra page event handlers. On this page it attaches none, so behaviour comes
    ''' from the base page class and the controls.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Shortcut Properties"

    ''' <summary>
    ''' Returns the current request's profile typed as DefaultProfile. CType raises
    ''' InvalidCastException if Context.Profile holds another type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returns the running HttpApplication typed as the compiled Global.asax class, so its members
    ''' can be used without a cast at each call. The cast fails with InvalidCastException if the
    ''' object is of another type.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region

End Class
End Namespace
