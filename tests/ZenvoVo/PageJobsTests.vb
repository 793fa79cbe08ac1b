' 001_ZenvoVo: the jobs of the recruiting pages, as a user does them on the running site.
Imports System.Text.RegularExpressions
Imports Xunit

Namespace ZenvoVoTests

    Public Class PageJobsTests

        Private Const P As String = "001_ZenvoVo/src/UI/"
        ''' <summary>
        ''' Random is not thread-safe, so every draw is taken under a lock on it.
        ''' </summary>
        Private Shared ReadOnly Rnd As New Random()

        Private Shared Function Number() As String
            SyncLock Rnd
                ' Gives a number from 100000 to 999999998 as text, for fields the tests fill with
                ' digits, such as ID1.
                Return Rnd.Next(100000, 999999999).ToString()
            End SyncLock
        End Function

        ''' <summary>The value of the drop-down option showing the given text.</summary>
        Private Shared Function OptionValue(ByVal b As Browser, ByVal text As String) As String
            ' Matches only an option whose whole text equals the given text, and gives "" when
            ' none does.
            Return Regex.Match(b.Html, "<option[^>]*value=""([^""]*)""[^>]*>" & Regex.Escape(text) & "</option>").Groups(1).Value
        End Function

        ''' <summary>Adds an applicant on the add page and returns its ID (from the large-list lookup of the list page).</summary>
        Private Shared Function AddApplicant(ByVal b As Browser, ByVal name As String, Optional ByVal email As String = "", Optional ByVal password As String = "") As String
            b.Open(P & "ShowApplicantTablePage.aspx")
            b.Open(P & "AddApplicantPage.aspx")
            ' Click resolves each short name to the add form's full field name.
            b.Click("SaveButton", Changes("FullName", name, "EMail", email, "Password", password, "Date1", "1/2/2030"))
            b.Open(P & "ShowApplicantTablePage.aspx")
            b.Click("ApplicantSearchButton", Changes("ApplicantSearchAreaTextBox", name))
            b.Click("ApplicantRecordRowViewButton")
            ' Takes the key from the view page's URL: "…?Key=42" gives "42". It gives "" if the
            ' view button led nowhere.
            Return Regex.Match(b.Url, "Key=(\d+)").Groups(1).Value
        End Function

        <Fact>
        Public Sub CurrentOpeningsAreAddedFilteredByDateAndTitleEditedAndShown()
            Dim b As New Browser()
            Dim c As String = Code("Z"), id1 As String = Number(), id2 As String = Number()
            b.Open(P & "ShowRecruitingCurrentOpeningsTablePage.aspx")
            b.Click("RecruitingCurrentOpeningsNewButton")
            b.Click("SaveButton", Changes("ID1", id1, "Date1", "3/4/2031", "Title", c & " A", "Explantions", "nights"))
            b.Click("RecruitingCurrentOpeningsNewButton")
            b.Click("SaveButton", Changes("ID1", id2, "Date1", "3/5/2031", "Title", c & " B"))
            ' Only B is dated 3/5/2031, so the date filter together with the code search leaves B.
            b.Click("RecruitingCurrentOpeningsFilterButton", Changes("RecruitingCurrentOpeningsSearchAreaTextBox", c, "DateFilterTextBox", "3/5/2031"))
            ' The titles also appear as options of the title drop-down, so the check looks for
            ' table cells only.
            Assert.Contains("<td>" & c & " B</td>", b.Html)
            Assert.DoesNotContain("<td>" & c & " A</td>", b.Html)
            ' Clicking a drop-down posts back through __EVENTTARGET. The date filter is emptied in
            ' the same post, so only the title filter applies.
            b.Click("TitleFilterDropDownList", Changes("DateFilterTextBox", "", "TitleFilterDropDownList", c & " A"))
            Assert.Contains("<td>" & c & " A</td>", b.Html)
            Assert.DoesNotContain("<td>" & c & " B</td>", b.Html)
            ' After the title filter only A is listed, so selecting the row and clicking Edit must
            ' open id1.
            b.Click("RecruitingCurrentOpeningsEditButton", Changes("RecruitingCurrentOpeningsRecordRowSelection", "on"))
            Assert.Contains("EditRecruitingCurrentOpeningsPage.aspx?Key=" & id1, b.Url)
            b.Click("SaveButton", Changes("Title", c & " A2"))
            b.Open(P & "ShowRecruitingCurrentOpeningsPage.aspx?Key=" & id1)
            Assert.Contains(c & " A2", b.Html)
            ' Only the title was changed, so the date saved at first must still show.
            Assert.Contains("3/4/2031", b.Html)
        End Sub

        <Fact>
        Public Sub OpeningDetailsAreAddedFilteredByRecruiterAndDepartmentEditedAndShown()
            Dim b As New Browser()
            Dim rec As String = Code("Z"), dep As String = Code("Z"), id As String = Number()
            b.Open(P & "ShowRecruitingCurrentOpeningsDetailTablePage.aspx")
            b.Click("RecruitingCurrentOpeningsDetailNewButton")
            b.Click("SaveButton", Changes("ID1", id, "JobCode", "J1", "Reference", "R1", "RecruiterCode", rec, "DepartmentCode", dep, "JobDescription", "first"))
            ' Each drop-down posts back alone. The second post resends the recruiter filter as
            ' rendered, so both filters apply together.
            b.Click("RecruiterCodeFilterDropDownList", Changes("RecruiterCodeFilterDropDownList", rec))
            b.Click("DepartmentCodeFilterDropDownList", Changes("DepartmentCodeFilterDropDownList", dep))
            ' Counting row view buttons counts the listed rows.
            Assert.Equal(1, Regex.Matches(b.Html, "name=""[^""]*RecordRowViewButton""").Count)
            b.Click("RecruitingCurrentOpeningsDetailRecordRowEditButton")
            b.Click("SaveButton", Changes("JobDescription", "second"))
            ' The show page's key joins ID1, job code and reference with colons.
            b.Open(P & "ShowRecruitingCurrentOpeningsDetailPage.aspx?Key=" & id & ":J1:R1")
            Assert.Contains("second", b.Html)
            Assert.Contains(dep, b.Html)
        End Sub

        <Fact>
        Public Sub JobsAreAddedWithTheirApplicantsEditedAndShownWithThem()
            Dim b As New Browser()
            Dim job As String = Code("Z")
            b.Open(P & "ShowRecruitingJobTablePage.aspx")
            b.Click("RecruitingJobNewButton")
            Dim fields As Dictionary(Of String, String) = Changes("JobCode", job, "JobName", job & " welder", "JobTypeCode", "FT")
            ' Adding a row is a postback, and the job's values typed so far are sent with it.
            b.Click("ApplicantAddButton", fields)
            ' The row's field exists only after that postback, so its full name is looked up now
            ' and added to the same dictionary. The save then resends the job's values with the
            ' row.
            fields(b.RowFields("FullName")(0)) = job & " Ann"
            b.Click("SaveButton", fields)
            b.Click("JobNameFilterDropDownList", Changes("JobNameFilterDropDownList", job & " welder"))
            Assert.Contains(job & " welder", b.Html)
            b.Open(P & "EditRecruitingJobPage.aspx?Key=" & job)
            ' The first row's name and the Hours field change in one save.
            b.Click("SaveButton", Changes(b.RowFields("FullName")(0), job & " Anna", "Hours", "40"))
            b.Open(P & "ShowRecruitingJobPage.aspx?Key=" & job)
            Assert.Contains(job & " Anna", b.Html)
            Assert.Contains("40", b.Html)
        End Sub

        <Fact>
        Public Sub JobQualificationsAreAddedFilteredByJobAndDegreeEditedAndShown()
            Dim b As New Browser()
            Dim job As String = Code("Z")
            b.Open(P & "ShowRecruitingJobQualificationTablePage.aspx")
            b.Click("RecruitingJobQualificationNewButton")
            b.Click("SaveButton", Changes("JobCode", job, "QualificationCode", "Q1", "Degree", "2"))
            b.Click("JobCodeFilterDropDownList", Changes("JobCodeFilterDropDownList", job))
            b.Click("DegreeFilterDropDownList", Changes("DegreeFilterDropDownList", "2"))
            Assert.Equal(1, Regex.Matches(b.Html, "name=""[^""]*RecordRowViewButton""").Count)
            b.Click("RecruitingJobQualificationRecordRowEditButton")
            b.Click("SaveButton", Changes("Degree", "5"))
            b.Open(P & "ShowRecruitingJobQualificationPage.aspx?Key=" & job & ":Q1")
            ' The pattern wants 5 standing alone between tags, so a 5 elsewhere in the page does
            ' not count.
            Assert.Matches(">\s*5\s*<", b.Html)
        End Sub

        <Fact>
        Public Sub QualificationsAreAddedWithApplicantQualificationsAndShownWithThem()
            Dim b As New Browser()
            Dim q As String = Code("Z")
            ' The applicant is added first so that it appears as an option in the row's ID1
            ' drop-down.
            AddApplicant(b, q & " Applicant")
            b.Open(P & "ShowRecruitingQualificationTablePage.aspx")
            b.Click("RecruitingQualificationNewButton")
            Dim fields As Dictionary(Of String, String) = Changes("QualificationCode", q, "QualificationName", q & " welding")
            b.Click("ApplicantQualificationAddButton", fields)
            ' The row's ID1 drop-down posts the option value, found here by the applicant's shown
            ' name.
            fields(b.RowFields("ID1")(0)) = OptionValue(b, q & " Applicant")
            fields(b.RowFields("Explanations")(0)) = "certified"
            b.Click("SaveButton", fields)
            b.Open(P & "ShowRecruitingQualificationPage.aspx?Key=" & q)
            Assert.Contains(q & " Applicant", b.Html)
            Assert.Contains("certified", b.Html)
            b.Click("ApplicantQualificationNewButton")
            Assert.Contains("EditRecruitingQualificationPage.aspx?Key=" & q, b.Url)
            ' The edit page reached from the show page renders the saved row, which FormFields
            ' reads back.
            Assert.Equal("certified", b.FormFields()(b.RowFields("Explanations")(0)))
        End Sub

        <Fact>
        Public Sub RecruitersAreAddedWithTheirApplicantsAndShownWithThem()
            Dim b As New Browser()
            Dim r As String = Code("Z")
            b.Open(P & "ShowRecruitingRecruiterTablePage.aspx")
            b.Click("RecruitingRecruiterNewButton")
            Dim fields As Dictionary(Of String, String) = Changes("RecruiterCode", r, "RecruiterName", r & " Rita")
            b.Click("ApplicantAddButton", fields)
            fields(b.RowFields("FullName")(0)) = r & " Cara"
            b.Click("SaveButton", fields)
            b.Open(P & "ShowRecruitingRecruiterPage.aspx?Key=" & r)
            Assert.Contains(r & " Rita", b.Html)
            Assert.Contains(r & " Cara", b.Html)
            b.Open(P & "EditRecruitingRecruiterPage.aspx?Key=" & r)
            ' The edit page must render the saved applicant row in its first row field.
            Assert.Equal(r & " Cara", b.FormFields()(b.RowFields("FullName")(0)))
        End Sub

        <Fact>
        Public Sub ApplicantsAreAddedWithEducationAndReferencesListedAndShown()
            Dim b As New Browser()
            Dim n As String = Code("Z")
            b.Open(P & "ShowApplicantTablePage.aspx")
            b.Click("ApplicantNewButton")
            Dim fields As Dictionary(Of String, String) = Changes("FullName", n & " Bob", "City", "Austin", "State", "TX", "Gender", "Male")
            ' The two add-row postbacks each send the same applicant fields. The row field names
            ' are looked up only after both rows exist.
            b.Click("ApplicantEducationAddButton", fields)
            b.Click("ApplicantReferenceAddButton", fields)
            fields(b.RowFields("Date11")(0)) = "1/1/2010"
            fields(b.RowFields("Education")(0)) = n & " BSc"
            fields(b.RowFields("Name")(0)) = n & " Ref"
            b.Click("SaveButton", fields)
            ' The save leads back to the list, so its search button is on the page shown.
            b.Click("ApplicantSearchButton", Changes("ApplicantSearchAreaTextBox", n))
            Assert.Contains(n & " Bob", b.Html)
            b.Click("ApplicantRecordRowViewButton")
            Assert.Contains("ShowApplicantPage.aspx?Key=", b.Url)
            Assert.Contains(n & " BSc", b.Html)
            Assert.Contains(n & " Ref", b.Html)
            Assert.Contains("Austin", b.Html)
        End Sub

        <Fact>
        Public Sub ApplicantSignsInEditsOnlyTheirOwnRecordKeepingThePasswordUnlessANewOneIsTypedAndSignsOut()
            Dim b As New Browser()
            Dim n As String = Code("Z")
            ' The other applicant's key is kept, to try opening that record later while signed in
            ' as someone else.
            Dim other As String = AddApplicant(b, n & " Other")
            AddApplicant(b, n & " Own", n & "@example.com", "pw" & n)
            ' The edit page is visited before SignIn. After a correct sign-in the URL is that edit
            ' page.
            b.Open(P & "EditApplicantPage.aspx")
            b.Open(P & "SignIn.aspx")
            ' A wrong password keeps the browser on SignIn with a message.
            b.Click("OKButton", Changes("UserName", n & "@example.com", "Password", "wrong"))
            Assert.Contains("SignIn.aspx", b.Url)
            Assert.Contains("not correct", b.Html)
            b.Click("OKButton", Changes("UserName", n & "@example.com", "Password", "pw" & n))
            Assert.Contains("EditApplicantPage.aspx", b.Url)
            Assert.Equal(n & " Own", b.FormFields()("FullName"))
            b.Click("SaveButton", Changes("FullName", n & " Owner"))
            ' While signed in, another applicant's key opens a form with an empty name.
            b.Open(P & "EditApplicantPage.aspx?Key=" & other)
            Assert.Equal("", b.FormFields()("FullName"))
            b.Open(P & "SignOut.aspx")
            b.Open(P & "EditApplicantPage.aspx")
            ' After sign-out the edit page shows no record.
            Assert.Equal("", b.FormFields()("FullName"))
            b.Open(P & "ShowApplicantTablePage.aspx")
            b.Click("ApplicantSearchButton", Changes("ApplicantSearchAreaTextBox", n & " Owner"))
            Assert.Contains(n & " Owner", b.Html)
            b.Open(P & "EditApplicantPage.aspx")
            b.Open(P & "SignIn.aspx")
            ' Signing in with the first password works after the earlier save, so a save with no
            ' password typed leaves it unchanged.
            b.Click("OKButton", Changes("UserName", n & "@example.com", "Password", "pw" & n))
            Assert.Equal(n & " Owner", b.FormFields()("FullName"))
            b.Click("SaveButton", Changes("CellPhone", "555", "Password", "new" & n))
            b.Open(P & "SignOut.aspx")
            ' A new Browser has its own empty cookie container. Signing in there with the new
            ' password proves the password was stored. With no page visited before, it lands on
            ' the openings list.
            Dim fresh As New Browser()
            fresh.Open(P & "SignIn.aspx")
            fresh.Click("OKButton", Changes("UserName", n & "@example.com", "Password", "new" & n))
            Assert.Contains("ShowRecruitingCurrentOpeningsTablePage.aspx", fresh.Url)
        End Sub

        <Fact>
        Public Sub MenuOpensThePartsListsAndTheLookupSelectsARecord()
            Dim b As New Browser()
            Dim r As String = Code("Z")
            b.Open(P & "ShowRecruitingJobTablePage.aspx")
            ' The menu item is posted back through __EVENTTARGET and leads to the recruiter list.
            b.Click("Menu8MenuItem")
            Assert.Contains("ShowRecruitingRecruiterTablePage.aspx", b.Url)
            b.Click("RecruitingRecruiterNewButton")
            b.Click("SaveButton", Changes("RecruiterCode", r, "RecruiterName", r & " Lookup"))
            b.Open(P & "AddApplicantPage.aspx")
            Dim link As String = Regex.Match(b.Html, "id=""RecruiterCodeFvLlsHyperLink""[^>]*href=""([^""]+)""").Groups(1).Value
            Assert.NotEqual("", link)
            ' The link's query string is HTML-decoded, so &amp; becomes &, and is put after the
            ' selector page.
            b.Open(P & "LargeListSelector.aspx" & Net.WebUtility.HtmlDecode(link.Substring(link.IndexOf("?"c))))
            b.Click("SearchButtonCtl", Changes("StartsWithTextBoxCtl", r))
            b.Click("SelectButtonCtl")
            ' Selecting a record answers with a script call that carries the recruiter's code and
            ' name.
            Assert.Contains("updateTarget('" & r & "', '" & r & " Lookup')", b.Html)
        End Sub

    End Class

End Namespace
