Option Strict On
Option Explicit On

Imports System.Web.Security
Imports System.Web.UI
Imports BaseClasses.Data

Namespace UI

''' <summary>
''' The sign-in form of the SignIn page. The page's OK button signs the applicant in with the e-mail
''' and password stored in the Applicant table (ApplicantTable is the user table); the signed-in
''' user's name is the applicant's ID, which SignedInUserFilter compares with.
''' </summary>
Public Class SignIn_Control
    Inherits BaseApplicationUserControl

    Public ReadOnly Property UserName() As BaseClasses.Web.UI.WebControls.TextBox
        Get
            ' The control is found by ID under this control. It is re-searched on every read.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UserName"), BaseClasses.Web.UI.WebControls.TextBox)
        End Get
    End Property

    Public ReadOnly Property Password() As BaseClasses.Web.UI.WebControls.TextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Password"), BaseClasses.Web.UI.WebControls.TextBox)
        End Get
    End Property

    Public ReadOnly Property SignInMessage() As BaseClasses.Web.UI.WebControls.Label
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SignInMessage"), BaseClasses.Web.UI.WebControls.Label)
        End Get
    End Property

    ''' <summary>The page's OK button signs in (instead of going back).</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' The base load runs first so that the page's controls exist before the search below.
        MyBase.OnLoad(e)
        ' The search starts at Page, not Me, because the OK button belongs to the page. The
        ' control with that ID may be a container, so FindLinkButton descends into it for the
        ' actual LinkButton.
        Dim ok As System.Web.UI.WebControls.LinkButton = FindLinkButton(BaseClasses.Utils.MiscUtils.FindControlRecursively(Page, "OKButton"))
        ' With no OK button found, no sign-in handler is attached and the form cannot submit a
        ' sign-in.
        If ok Is Nothing Then Return
        ok.CommandName = "SignIn"
        ' Handlers are not kept between requests, so this must run on every load, postbacks
        ' included, for Click to reach OKButton_Click.
        AddHandler ok.Click, AddressOf OKButton_Click
    End Sub

    ''' <summary>
    ''' Depth-first search that returns root itself if it is a LinkButton, otherwise the first one
    ''' found among its descendants in control order.
    ''' </summary>
    Private Shared Function FindLinkButton(ByVal root As Control) As System.Web.UI.WebControls.LinkButton
        If root Is Nothing Then Return Nothing
        If TypeOf root Is System.Web.UI.WebControls.LinkButton Then Return CType(root, System.Web.UI.WebControls.LinkButton)
        For Each c As Control In root.Controls
            Dim found As System.Web.UI.WebControls.LinkButton = FindLinkButton(c)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Page.Validate()
        If Not Page.IsValid Then Return
        Dim users As BaseClasses.IUserIdentityTable = ZenvoVo.Business.ApplicantTable.Instance
        Dim total As Integer
        ' The user name is trimmed but the password is passed exactly as typed. The minimum page
        ' number and batch size fetch only the first batch, and total is not read afterwards.
        Dim found As ArrayList = users.GetRecordList(UserName.Text.Trim(), Password.Text, Nothing, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE, total)
        If found.Count = 0 Then
            SignInMessage.Text = "The e-mail address or password is not correct."
            Return
        End If
        ' The first matching record's user ID becomes the authenticated name. Passing False makes
        ' the cookie non-persistent.
        FormsAuthentication.SetAuthCookie(CType(found(0), BaseClasses.IUserRecord).GetUserId(), False)
        Dim back As String = Request.QueryString("ReturnUrl")
        If back IsNot Nothing AndAlso back.StartsWith("/") AndAlso Not back.StartsWith("//") Then
            ' Passing False avoids ending the response with a thread abort. CompleteRequest then
            ' skips the rest of the pipeline.
            Response.Redirect(back, False)
            Context.ApplicationInstance.CompleteRequest()
        Else
            ' Without a usable ReturnUrl, the base page's GoBack is called with the openings table
            ' page as its argument.
            CType(Page, BaseClasses.Web.UI.BasePage).GoBack("ShowRecruitingCurrentOpeningsTablePage.aspx")
        End If
    End Sub

End Class

End Namespace
