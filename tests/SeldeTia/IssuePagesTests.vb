' 002_SeldeTia: the issue pages as a user uses them on the running site (list, add, edit, show).
Imports System.Text.RegularExpressions
Imports Xunit

Namespace SeldeTiaTests

    Public Class IssuePagesTests

        ''' <summary>
        ''' Relative to the site root; Browser.Open puts BaseUrl and a slash in front.
        ''' </summary>
        Private Const ListPage As String = "002_SeldeTia/src/UI/ShowIssueTablePage.aspx"
        Private Const CustomerCode As String = "STC1"
        Private Const ProductCode As String = "STP1"

        ''' <summary>
        ''' xUnit builds a new instance for each test, so this runs before every test. INSERT OR
        ''' IGNORE makes SQLite skip a row that would conflict with an existing one, so repeated
        ''' runs don't fail on the kept database. AddIssue posts these two codes, and
        ''' AddIssueSavesAndGoesBackToTheList expects this customer's title in the list.
        ''' </summary>
        Public Sub New()
            SiteSql("INSERT OR IGNORE INTO [Customer] ([CustomerCode], [CustomerTitle]) VALUES (@p0, 'SeldeTia test customer')", CustomerCode)
            SiteSql("INSERT OR IGNORE INTO [Product] ([ProductCode], [ProductName]) VALUES (@p0, 'SeldeTia test product')", ProductCode)
        End Sub

        ''' <summary>
        ''' Gives "I" plus the first 10 hex digits of a new GUID, 11 characters in all. Titles start
        ''' with it, so a search finds only this test's issues and not rows left by earlier runs. It
        ''' holds only letters and digits, so it can go into a Regex pattern without escaping.
        ''' </summary>
        Private Shared Function Marker() As String
            Return "I" & Guid.NewGuid().ToString("N").Substring(0, 10)
        End Function

        ''' <summary>From the list: New, fill the add page, Save; the browser is back on the list.</summary>
        Private Shared Function AddIssue(ByVal b As Browser, ByVal title As String, ByVal severity As String) As String
            ' Click posts the form of the page last shown, so the list must be open before its New
            ' button can be clicked.
            b.Open(ListPage)
            b.Click("IssueNewButton")
            ' "3/5/2024" is read month first: AddIssueSavesAndGoesBackToTheList finds it stored as
            ' 2024-03-05. The returned HTML is the page reached after the save.
            Return b.Click("SaveButton", New Dictionary(Of String, String) From {
                {"CustomerCode", CustomerCode}, {"IssueTitle", title}, {"IssueDate", "3/5/2024"},
                {"ProductCode", ProductCode}, {"Severity", severity}})
        End Function

        Private Shared Function Search(ByVal b As Browser, ByVal text As String) As String
            ' Click resends every other field of the list form as rendered, with only the search
            ' box changed.
            Return b.Click("IssueSearchButton", New Dictionary(Of String, String) From {{"IssueSearchAreaTextBox", text}})
        End Function

        Private Shared Function IssueId(ByVal title As String) As Long
            ' ExecuteScalar gives the first column of the first row, so this relies on the marker
            ' title matching a single issue.
            Return CLng(SiteSql("SELECT [IssueID] FROM [Issue] WHERE [IssueTitle] = @p0", title))
        End Function

        <Fact>
        Public Sub ListSearchesAndFiltersBySeverity()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m & " high", "High")
            AddIssue(b, m & " low", "Low")
            ' Both issues carry the marker, so the search shows both rows before the severity
            ' filter narrows them.
            Search(b, m)
            Assert.Contains(m & " high", b.Html)
            Assert.Contains(m & " low", b.Html)
            ' Only the severity drop-down changes. The other fields, including the search box, go
            ' back as the list page last rendered them.
            b.Click("IssueSearchButton", New Dictionary(Of String, String) From {{"Severity1FilterDropDownList", "High"}})
            Assert.Contains(m & " high", b.Html)
            Assert.DoesNotContain(m & " low", b.Html)
        End Sub

        <Fact>
        Public Sub AddIssueSavesAndGoesBackToTheList()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m, "Medium")
            ' Send follows redirects, so after a successful save Url is the list page and not the
            ' add page.
            Assert.Contains("ShowIssueTablePage.aspx", b.Url)
            Assert.Equal(CustomerCode, CStr(SiteSql("SELECT [CustomerCode] FROM [Issue] WHERE [IssueTitle] = @p0", m)))
            ' The stored text shows how the posted "3/5/2024" was read: month 3, day 5.
            Assert.Equal("2024-03-05 00:00:00", CStr(SiteSql("SELECT [IssueDate] FROM [Issue] WHERE [IssueTitle] = @p0", m)))
            Search(b, m)
            ' The list shows the customer's title, taken from the Customer row the constructor
            ' inserts, and not only its code.
            Assert.Contains("SeldeTia test customer", b.Html)
        End Sub

        <Fact>
        Public Sub AddIssueRefusesAMissingCustomer()
            Dim b As New Browser()
            Dim m As String = Marker()
            b.Open("002_SeldeTia/src/UI/AddIssuePage.aspx")
            ' The add page is opened directly. An empty customer code must bring the
            ' required-field message.
            b.Click("SaveButton", New Dictionary(Of String, String) From {{"CustomerCode", ""}, {"IssueTitle", m}})
            Assert.Contains("Customer Code is required.", b.Html)
            ' A count of 0 rows with this title shows the refused save wrote nothing.
            Assert.Equal(0L, CLng(SiteSql("SELECT COUNT(*) FROM [Issue] WHERE [IssueTitle] = @p0", m)))
        End Sub

        <Fact>
        Public Sub AddIssueRefusesATooLongTitle()
            Dim b As New Browser()
            b.Open("002_SeldeTia/src/UI/AddIssuePage.aspx")
            ' A 151-character title must be refused.
            b.Click("SaveButton", New Dictionary(Of String, String) From {{"CustomerCode", CustomerCode}, {"IssueTitle", New String("x"c, 151)}})
            Assert.Contains("Issue Title is too long.", b.Html)
            ' Staying on the add page shows no redirect to the list happened.
            Assert.Contains("AddIssuePage.aspx", b.Url)
        End Sub

        <Fact>
        Public Sub EditIssueChangesItAndAddsAnActionWithAttachment()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m, "Low")
            Search(b, m)
            ' After the search only this issue is listed. FieldName returns the first name ending
            ' in "$IssueRecordRowEditButton", which is this row's button.
            b.Click("IssueRecordRowEditButton")
            Assert.Contains("EditIssuePage.aspx?Key=" & IssueId(m), b.Url)
            ' Adding an action row is a postback of its own, and Status is already set to Closed
            ' in it.
            b.Click("IssueActionAddButton", New Dictionary(Of String, String) From {{"Status", "Closed"}})
            ' The file makes Send post multipart/form-data. Attachment1 receives the bytes 1, 2, 3
            ' that are read back below.
            b.Click("SaveButton", New Dictionary(Of String, String) From {{"Status", "Closed"}, {"ActionDate", "4/6/2024"}, {"ActionDescription", m & " called back"}}, "Attachment1", New Byte() {1, 2, 3})
            Assert.Contains("ShowIssueTablePage.aspx", b.Url)
            Dim id As Long = IssueId(m)
            Assert.Equal("Closed", CStr(SiteSql("SELECT [Status] FROM [Issue] WHERE [IssueID] = @p0", id)))
            ' The action is found by issue and date, so "4/6/2024" must have been stored as April
            ' 6.
            Assert.Equal(m & " called back", CStr(SiteSql("SELECT [ActionDescription] FROM [IssueAction] WHERE [IssueID] = @p0 AND [ActionDate] = '2024-04-06 00:00:00'", id)))
            Assert.Equal(New Byte() {1, 2, 3}, CType(SiteSql("SELECT [Attachment1] FROM [IssueAction] WHERE [IssueID] = @p0", id), Byte()))
        End Sub

        <Fact>
        Public Sub ShowIssueListsItsActionsByDatePagedAndOKGoesBack()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m, "High")
            Dim id As Long = IssueId(m)
            ' The loop inserts dates from 2024-01-06 down to 2024-01-01, so insertion order is the
            ' reverse of date order. Seeing step 1 before step 2 proves the page sorts by date.
            For d As Integer = 6 To 1 Step -1
                SiteSql("INSERT INTO [IssueAction] ([IssueID], [ActionDate], [ActionDescription]) VALUES (@p0, @p1, @p2)", id, "2024-01-0" & d & " 00:00:00", m & " step " & d)
            Next
            Search(b, m)
            b.Click("IssueRecordRowViewButton")
            ' Steps 1 to 5 are shown and step 6 is not, so the first page of actions holds the
            ' five earliest.
            Assert.Contains(m & " step 1", b.Html)
            Assert.Contains(m & " step 5", b.Html)
            Assert.DoesNotContain(m & " step 6", b.Html)
            Assert.True(b.Html.IndexOf(m & " step 1") < b.Html.IndexOf(m & " step 2"))
            b.Click("IssueActionNextPageButton")
            Assert.Contains(m & " step 6", b.Html)
            b.Click("OKButton")
            Assert.Contains("ShowIssueTablePage.aspx", b.Url)
            ' The show page is opened by key in the URL, without the list. Its New action button
            ' must lead to the edit page of the same issue.
            b.Open("002_SeldeTia/src/UI/ShowIssuePage.aspx?Key=" & id)
            b.Click("IssueActionNewButton")
            Assert.Contains("EditIssuePage.aspx?Key=" & id, b.Url)
        End Sub

        <Fact>
        Public Sub ListSortsOnAColumnBothWays()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m & " a", "Low")
            AddIssue(b, m & " b", "Low")
            Search(b, m)
            ' Each click of the title header posts back. The first click puts "a" before "b", and
            ' the second click reverses the order.
            b.Click("IssueTitleLabelButton")
            Assert.True(b.Html.IndexOf(m & " a") < b.Html.IndexOf(m & " b"))
            b.Click("IssueTitleLabelButton")
            Assert.True(b.Html.IndexOf(m & " b") < b.Html.IndexOf(m & " a"))
        End Sub

        <Fact>
        Public Sub ListPagesByThePageSizeGiven()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m & " a", "Low")
            AddIssue(b, m & " b", "Low")
            Search(b, m)
            ' FieldName finds the pager's controls by the ends of their names. A page size of 1
            ' leaves one of the two marked issues on each page.
            b.Click("_PageSizeButton", New Dictionary(Of String, String) From {{"_PageSizeTextBox", "1"}})
            ' The pattern matches the marker followed by " a" or " b", and each row counts once.
            Assert.Equal(1, Regex.Matches(b.Html, m & " [ab]").Count)
            b.Click("_NextButton")
            Assert.Equal(1, Regex.Matches(b.Html, m & " [ab]").Count)
        End Sub

        <Fact>
        Public Sub ListDeletesTheSelectedIssue()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m, "Low")
            Search(b, m)
            ' The key is resolved to the row radio's value. Click sees "on" for a radio and posts
            ' that radio's own name and value, which selects the only row found.
            b.Click("IssueDeleteButton", New Dictionary(Of String, String) From {{"IssueRecordRowSelection", "on"}})
            Assert.Equal(0L, CLng(SiteSql("SELECT COUNT(*) FROM [Issue] WHERE [IssueTitle] = @p0", m)))
        End Sub

        <Fact>
        Public Sub ListEditButtonNeedsASelectedRowAndOpensTheOneSelectedLast()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m & " a", "Low")
            AddIssue(b, m & " b", "Low")
            Search(b, m)
            b.Click("IssueEditButton")
            ' With no row selected, the Edit button must show a message instead of leaving the
            ' page.
            Assert.Contains("Select a record first.", b.Html)
            ' Gives the selection radios of the rows in the order they appear, one per row.
            Dim rows As List(Of String) = b.RowFields("IssueRecordRowSelection")
            ' Each "on" sets the radio's name to its value. If the two radios share a name, the
            ' second assignment replaces the first, and the test expects the second row, "b", to
            ' open.
            b.Click("IssueEditButton", Changes(rows(0), "on", rows(1), "on"))
            Assert.Contains("EditIssuePage.aspx?Key=" & IssueId(m & " b"), b.Url)
        End Sub

        <Fact>
        Public Sub ListExportsTheFoundIssuesAsCsv()
            Dim b As New Browser()
            Dim m As String = Marker()
            AddIssue(b, m, "Low")
            Search(b, m)
            ' The export button answers with CSV, not a page, and Click returns that body as it
            ' is.
            Dim csv As String = b.Click("IssueExportButton")
            Assert.StartsWith("IssueID,CustomerCode,IssueTitle", csv)
            Assert.Contains(m, csv)
            ' After trimming and splitting on LF, there are two lines: the header and the one
            ' issue the search found.
            Assert.Equal(2, csv.Trim().Split(ControlChars.Lf).Length)
        End Sub

    End Class

End Namespace
