' Test helpers: a browser session against the running site, and a fresh database for in-process tests.
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>A user's session on the running site: cookies kept, forms posted back with their own fields.</summary>
Public Class Browser
    ''' <summary>
    ''' One container is used by every request of this Browser, so session cookies such as a sign-in
    ''' last between requests. A new Browser starts without them.
    ''' </summary>
    Private ReadOnly _cookies As New CookieContainer()
    ''' <summary>
    ''' Url, Html and Status are set by Send after each response. Click builds the next post from
    ''' Html.
    ''' </summary>
    Public Url As String
    Public Html As String
    Public Status As Integer

    Public Shared ReadOnly Property BaseUrl() As String
        Get
            ' The SITE_URL environment variable wins when it is set.
            Return If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8181")
        End Get
    End Property

    ''' <summary>Opens a page by its path below the site root, e.g. 002_SeldeTia/src/UI/ShowIssueTablePage.aspx.</summary>
    Public Function Open(ByVal path As String) As String
        ' A path starting with "http" is used as it is. Any other path is joined with one slash,
        ' so "/x.aspx" becomes BaseUrl & "/x.aspx".
        Return Send(If(path.StartsWith("http"), path, BaseUrl & "/" & path.TrimStart("/"c)), Nothing, Nothing)
    End Function

    ''' <summary>Posts the current page's form back: its fields, the given changes, and the button clicked.</summary>
    Public Function Click(ByVal buttonName As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing, Optional ByVal fileField As String = Nothing, Optional ByVal fileBytes As Byte() = Nothing) As String
        ' Starting from the rendered fields sends hidden fields such as view state back unchanged.
        Dim fields As Dictionary(Of String, String) = FormFields()
        If changes IsNot Nothing Then
            For Each kv As KeyValuePair(Of String, String) In changes
                Dim key As String = FieldName(kv.Key)
                ' Finds a radio input whose name or value equals the resolved key. FieldName lists
                ' radios by their value, so a row's selection is usually matched by value.
                Dim radio As Match = Regex.Match(Html, "<input[^>]*type=""radio""[^>]*(name|value)=""" & Regex.Escape(key) & """[^>]*>")
                ' A Nothing value drops the field from the post.
                If kv.Value Is Nothing Then
                    fields.Remove(key)
                ElseIf kv.Value = "on" AndAlso radio.Success Then
                    ' Example: key X resolves to a radio with name G and value X, and the post
                    ' gets G=X.
                    fields(Attr(radio.Value, "name")) = Attr(radio.Value, "value")
                Else
                    fields(key) = kv.Value
                End If
            Next
        End If
        Dim target As String = FieldName(buttonName)
        If Regex.IsMatch(Html, "<input[^>]*type=""image""[^>]*name=""" & Regex.Escape(target) & """") Then
            ' An image button posts its click coordinates as name.x and name.y instead of its
            ' name.
            fields(target & ".x") = "1" : fields(target & ".y") = "1"
        ElseIf Regex.IsMatch(Html, "<input[^>]*name=""" & Regex.Escape(target) & """[^>]*type=""submit""|<input[^>]*type=""submit""[^>]*name=""" & Regex.Escape(target) & """") Then
            fields(target) = "x"
        Else
            ' Anything else, such as a link button or an auto-postback drop-down, is posted the
            ' way __doPostBack does it, through __EVENTTARGET.
            fields("__EVENTTARGET") = target
            fields("__EVENTARGUMENT") = ""
        End If
        Dim action As String = Regex.Match(Html, "<form[^>]*action=""([^""]*)""").Groups(1).Value
        ' The action is HTML-decoded and resolved against the current Url, so relative actions and
        ' &amp; in them work.
        Dim postUrl As String = New Uri(New Uri(Url), WebUtility.HtmlDecode(action)).ToString()
        Dim file As KeyValuePair(Of String, Byte())? = Nothing
        If fileField IsNot Nothing Then file = New KeyValuePair(Of String, Byte())(FieldName(fileField), fileBytes)
        Return Send(postUrl, fields, file)
    End Function

    ''' <summary>The full form name of a control whose name ends with the given ID (e.g. "IssueSaveButton"; a
    ''' ThemeButton's ID finds its inner button, and a row's selection radio is found by the ID it posts).</summary>
    Public Function FieldName(ByVal id As String) As String
        ' Framework fields such as __EVENTTARGET keep their name.
        If id.StartsWith("__") Then Return id
        Dim names As New List(Of String)
        ' Radio inputs are listed by their value, so a row's selection can be found by the ID it
        ' posts.
        For Each m As Match In Regex.Matches(Html, "name=""([^""]+)""|type=""radio""[^>]*value=""([^""]+)""")
            names.Add(If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(1).Value))
        Next
        ' Adds the targets of __doPostBack calls, in entity-encoded or plain quotes, for controls
        ' that have no name attribute.
        For Each m As Match In Regex.Matches(Html, "__doPostBack\(&#39;([^&]+)&#39;|__doPostBack\('([^']+)'")
            names.Add(If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value))
        Next
        ' The first pass looks only for the ID itself and wins over the "$_Button" pass. For
        ' example, "SaveButton" finds "a$SaveButton" before "a$SaveButton$_Button". Within each
        ' pass, names are tried in page order.
        For Each suffix As String In New String() {"", "$_Button"}
            For Each n As String In names
                If n = id & suffix OrElse n.EndsWith("$" & id & suffix) Then Return n
            Next
        Next
        ' An ID that matches no name is posted as it is.
        Return id
    End Function

    ''' <summary>The full names of the table rows' fields (or row buttons) with this ID, in row order.</summary>
    Public Function RowFields(ByVal id As String) As List(Of String)
        ' Only names that contain "Repeater" and end in "$" plus the ID count. Distinct keeps one
        ' entry when a string occurs as both a name and a value.
        Return Regex.Matches(Html, "(?:name|value)=""([^""]*Repeater[^""]*\$" & Regex.Escape(id) & ")""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToList()
    End Function

    ''' <summary>The form's current fields: inputs, checked boxes, selected options and text areas.</summary>
    Public Function FormFields() As Dictionary(Of String, String)
        Dim f As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim tag As String = m.Value
            Dim name As String = Attr(tag, "name")
            Dim type As String = If(Attr(tag, "type"), "text").ToLowerInvariant()
            ' Buttons and file inputs are left out. Click adds the button clicked, and Send adds
            ' the file.
            If name Is Nothing OrElse type = "submit" OrElse type = "image" OrElse type = "file" OrElse type = "button" Then Continue For
            ' As in a browser, unchecked boxes and radios send nothing, and checked ones without a
            ' value send "on".
            If (type = "checkbox" OrElse type = "radio") AndAlso Not tag.Contains("checked") Then Continue For
            f(name) = If(Attr(tag, "value"), If(type = "checkbox" OrElse type = "radio", "on", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<select\b[^>]*name=""([^""]+)""[^>]*>(.*?)</select>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            ' The two alternatives cover selected before value and after it, which puts the value
            ' in group 1 or group 2.
            Dim sel As Match = Regex.Match(m.Groups(2).Value, "<option[^>]*selected[^>]*value=""([^""]*)""|<option[^>]*value=""([^""]*)""[^>]*selected", RegexOptions.IgnoreCase)
            ' With no option selected, the first option's value is used. Its empty second group
            ' makes the choice below fall to group 1.
            If Not sel.Success Then sel = Regex.Match(m.Groups(2).Value, "<option[^>]*value=""([^""]*)""()")
            f(m.Groups(1).Value) = WebUtility.HtmlDecode(If(sel.Groups(1).Success, sel.Groups(1).Value, sel.Groups(2).Value))
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea\b[^>]*name=""([^""]+)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            ' A newline right after <textarea> is not part of the value, so it is trimmed off.
            f(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ControlChars.Cr, ControlChars.Lf))
        Next
        Return f
    End Function

    Private Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        Dim m As Match = Regex.Match(tag, "\b" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
        ' Gives the decoded value of the first matching attribute, or Nothing when the tag lacks
        ' it.
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    Private Function Send(ByVal target As String, ByVal fields As Dictionary(Of String, String), ByVal file As KeyValuePair(Of String, Byte())?) As String
        Dim req As HttpWebRequest = CType(WebRequest.Create(target), HttpWebRequest)
        req.CookieContainer = _cookies
        ' Redirects are followed, so after a save that redirects, Url and Html are the final page.
        req.AllowAutoRedirect = True
        If fields IsNot Nothing Then
            req.Method = "POST"
            Dim body As Byte()
            If file.HasValue Then
                ' The boundary comes from a new GUID. The body holds the text fields, then the
                ' file part named upload.bin, then the closing boundary.
                Dim boundary As String = "----b" & Guid.NewGuid().ToString("N")
                req.ContentType = "multipart/form-data; boundary=" & boundary
                Dim ms As New IO.MemoryStream()
                For Each kv As KeyValuePair(Of String, String) In fields
                    Dim part As Byte() = Encoding.UTF8.GetBytes("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & kv.Key & """" & vbCrLf & vbCrLf & kv.Value & vbCrLf)
                    ms.Write(part, 0, part.Length)
                Next
                Dim head As Byte() = Encoding.UTF8.GetBytes("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & file.Value.Key & """; filename=""upload.bin""" & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & vbCrLf)
                ms.Write(head, 0, head.Length)
                ms.Write(file.Value.Value, 0, file.Value.Value.Length)
                Dim tail As Byte() = Encoding.UTF8.GetBytes(vbCrLf & "--" & boundary & "--" & vbCrLf)
                ms.Write(tail, 0, tail.Length)
                body = ms.ToArray()
            Else
                req.ContentType = "application/x-www-form-urlencoded"
                body = Encoding.UTF8.GetBytes(String.Join("&", fields.Select(Function(kv) WebUtility.UrlEncode(kv.Key) & "=" & WebUtility.UrlEncode(kv.Value))))
            End If
            Using s As IO.Stream = req.GetRequestStream()
                s.Write(body, 0, body.Length)
            End Using
        End If
        Dim resp As HttpWebResponse
        Try
            resp = CType(req.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            resp = CType(ex.Response, HttpWebResponse)
        End Try
        Using r As New IO.StreamReader(resp.GetResponseStream())
            Status = CInt(resp.StatusCode)
            Url = resp.ResponseUri.ToString()
            Html = r.ReadToEnd()
        End Using
        resp.Close()
        Return Html
    End Function
End Class

''' <summary>A fresh database made from schema.sql, for tests that use the program's table classes in process.</summary>
Public Module TestDatabase
    ''' <summary>
    ''' Kept for the whole process, so only the first call of Fresh builds a database.
    ''' </summary>
    Private _ready As Boolean

    Public Sub Fresh()
        If _ready Then Return
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "enterprise-tests-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the output directory until a folder holding schema.sql is found.
        While Not IO.File.Exists(IO.Path.Combine(root, "schema.sql"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        ' The whole of schema.sql runs as one command against a new file in a new temp folder.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, "enterprise.db")), cmd As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(root, "schema.sql")), con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' Code in this process that reads the DataDirectory value then finds the new database
        ' folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        _ready = True
    End Sub
End Module

''' <summary>Small helpers the page tests share.</summary>
Public Module TestHelpers
    ''' <summary>A code no earlier run used (the site's database is kept between runs).</summary>
    Public Function Code(ByVal prefix As String) As String
        ' Gives the prefix plus 8 hex digits of a new GUID, for example "S" plus 8 characters.
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Form changes from name, value pairs.</summary>
    Public Function Changes(ByVal ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        ' Reads the array two at a time: ("A","1","B","2") gives A=1 and B=2. A repeated name
        ' keeps its last value, and an odd last element is ignored.
        For i As Integer = 0 To pairs.Length - 2 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    ''' <summary>Runs SQL on the running site's database, for rows that no page adds.</summary>
    Public Function SiteSql(ByVal sql As String, ByVal ParamArray args As Object()) As Object
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        While Not IO.File.Exists(IO.Path.Combine(root, "schema.sql"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        ' Opens App_Data/enterprise.db next to schema.sql, which is the running site's file, not
        ' the one Fresh makes.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(root, "App_Data", "enterprise.db")), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
            For i As Integer = 0 To args.Length - 1
                ' Arguments bind by position to @p0, @p1 and so on.
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            con.Open()
            ' Gives the first column of the first row. Callers ignore the result of inserts.
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module
