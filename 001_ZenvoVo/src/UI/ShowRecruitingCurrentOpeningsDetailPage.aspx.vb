' Declares the controls of a read-only detail page. It has the same six captions as the Add and
' Edit pages, but each value is shown in a FieldValueLiteral with no validators, and a single
' OKButton. ASP.NET binds every Protected field to the page control with the same ID, and the
' constructor runs the base constructor and then AddSpecialEventHookUps.
Namespace UI
Partial Public Class ShowRecruitingCurrentOpeningsDetailPage
        Inherits BaseApplicationPage

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected RecruitingCurrentOpeningsDetailDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected RecruitingCurrentOpeningsDetailDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected IDLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The values are FieldValueLiteral rather than text boxes, so none of the six fields takes
    ''' input or carries a validator, although ValidationSummary1 is still declared below.
    ''' </summary>
    Protected ID1 As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected JobCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected ReferenceLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected Reference As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected RecruiterCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected RecruiterCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected DepartmentCodeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DepartmentCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected JobDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected JobDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Protected RecruitingCurrentOpeningsDetailRecordControl As Global.ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailPage.RecruitingCurrentOpeningsDetailRecordControl
    Protected OKButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Control Methods"

    ''' <summary>
    ''' The base constructor runs first and AddSpecialEventHookUps second, so any wiring happens
    ''' before the first page event.
    ''' </summary>
    Sub New()
    
        MyBase.New()
        Me.AddSpecialEventHookUps()
    
    End Sub
    
    Public Sub AddSpecialEventHookUps()
        ' WARNING: DO NOT MODIFY the contents of this method with the code editor.
        
    End Sub
    
#End Region

End Class
End Namespace
