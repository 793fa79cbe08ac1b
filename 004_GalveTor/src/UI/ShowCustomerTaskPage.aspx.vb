' Declares the control fields of a read-only page showing one customer task, with an OK button and
' a constructor that runs an empty hook-up method. Every task field is a FieldValueLiteral, so
' unlike the add page none of them carries validators.
#Region "Imports statements"

Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.UI

#End Region

Namespace UI

    Public Class ShowCustomerTaskPage
        Inherits BaseApplicationPage

#Region "Controls"

        Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
        Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
        Protected CustomerTaskDialogIcon As BaseClasses.Web.UI.WebControls.Image
        Protected CustomerTaskDialogTitle As BaseClasses.Web.UI.WebControls.Literal
        Protected TaskIDLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TaskID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TaskDateLabel As BaseClasses.Web.UI.WebControls.Literal
        ''' <summary>
        ''' TaskDate is a literal here, so the FvDsHyperLink that accompanies the add page's date
        ''' box is not declared.
        ''' </summary>
        Protected TaskDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CustomerCodeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected CustomerContactLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected CustomerContact As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected SalesRepresentativeLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected SalesRepresentative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Protected ExplanationsLabel As BaseClasses.Web.UI.WebControls.Literal
        Protected Explanations As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        ''' <summary>
        ''' Record control from this page's own namespace, distinct from the add page's
        ''' CustomerTaskRecordControl.
        ''' </summary>
        Protected CustomerTaskRecordControl As GalveTor.UI.Controls.ShowCustomerTaskPage.CustomerTaskRecordControl
        Protected OKButton As ThemeButton
        Protected PageFooter As Footer
        Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
        Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
        Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

        ''' <summary>
        ''' Empty, so creating the page attaches no handlers. The control fields are still Nothing
        ''' when it runs from the constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

    End Class
End Namespace
