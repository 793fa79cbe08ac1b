' Stand-in for the outside runtime library BaseClasses: page and user-control bases.
Imports System.Web
Imports System.Web.UI

Namespace BaseClasses.Web.UI

    ''' <summary>The base of every page: keeps the session's navigation history and gives record controls their table.</summary>
    Public Class BasePage
        Inherits System.Web.UI.Page

        Private Const HistoryKey As String = "BaseClasses.NavigationHistory"

        ''' <summary>The table of a record or table control: the one its Table setting names.</summary>
        Public Overridable Function GetTable(ByVal requester As IRecordComponent) As BaseClasses.Data.BaseTable
            Dim rc As WebControls.RecordControl = TryCast(requester, WebControls.RecordControl)
            If rc Is Nothing OrElse rc.Table Is Nothing OrElse rc.Table = "" Then Return Nothing
            Return BaseClasses.Data.BaseTable.CreateInstance(rc.Table)
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If Not IsPostBack Then UpdateSessionNavigationHistory()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Adds this request's URL to the session's history, once per visit.</summary>
        Protected Overridable Sub UpdateSessionNavigationHistory()
            If Session Is Nothing Then Return
            Dim h As List(Of String) = History()
            Dim i As Integer = IndexOfThisPage(h)
            If i >= 0 Then h.RemoveRange(i, h.Count - i)
            h.Add(Request.RawUrl)
            If h.Count > 20 Then h.RemoveAt(0)
        End Sub

        ''' <summary>Where this page stands in the history; URLs compare decoded, as a key's ":" may come either way.</summary>
        Private Function IndexOfThisPage(ByVal h As List(Of String)) As Integer
            Dim here As String = HttpUtility.UrlDecode(Request.RawUrl)
            Return h.FindIndex(Function(u) String.Equals(HttpUtility.UrlDecode(u), here, StringComparison.OrdinalIgnoreCase))
        End Function

        Private Function History() As List(Of String)
            Dim h As List(Of String) = TryCast(Session(HistoryKey), List(Of String))
            If h Is Nothing Then
                h = New List(Of String)
                Session(HistoryKey) = h
            End If
            Return h
        End Function

        ''' <summary>Goes back to the page the user came from; with none, to the fallback, else this page afresh.</summary>
        Public Sub GoBack(Optional ByVal fallback As String = Nothing)
            Dim target As String = Nothing
            If Session IsNot Nothing Then
                Dim h As List(Of String) = History()
                Dim i As Integer = IndexOfThisPage(h)
                If i < 0 Then i = h.Count
                If i > 0 Then target = h(i - 1)
                If i < h.Count Then h.RemoveRange(i, h.Count - i)
            End If
            If target Is Nothing Then target = If(fallback, Request.RawUrl)
            Response.Redirect(target, False)
            Context.ApplicationInstance.CompleteRequest()
        End Sub

        ''' <summary>Shows an error in the page's validation summary.</summary>
        Public Sub ShowError(ByVal message As String)
            Dim v As New System.Web.UI.WebControls.CustomValidator()
            v.IsValid = False
            v.ErrorMessage = HttpUtility.HtmlEncode(message)
            v.Display = System.Web.UI.WebControls.ValidatorDisplay.None
            ' A validator added to the form registers itself with the page.
            If Form IsNot Nothing Then Form.Controls.Add(v) Else Validators.Add(v)
        End Sub
    End Class

    Public Class BaseUserControl
        Inherits System.Web.UI.UserControl
    End Class

    ''' <summary>A menu of items (user controls with a RedirectUrl), each with a highlighted twin whose ID adds "Hilited".</summary>
    Public Class BaseMenuControl
        Inherits BaseUserControl

        ''' <summary>The item that leads to the page shown stands in its highlighted form, every other item plain.</summary>
        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            Dim here As String = IO.Path.GetFileName(Request.Path)
            For Each item As UserControl In Utils.MiscUtils.FindAll(Of UserControl)(Me, False)
                Dim twin As Control = Utils.MiscUtils.FindControlRecursively(Me, item.ID & "Hilited")
                Dim url As String = item.Attributes("RedirectUrl")
                If twin Is Nothing OrElse url Is Nothing Then Continue For
                Dim current As Boolean = String.Equals(IO.Path.GetFileName(url.Split("?"c)(0)), here, StringComparison.OrdinalIgnoreCase)
                item.Visible = Not current
                twin.Visible = current
            Next
        End Sub
    End Class

End Namespace
