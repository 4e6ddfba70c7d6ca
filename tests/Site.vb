<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The Add Password List form on the running site (start.sh), used as a browser uses it: each
''' FormPage has its own cookies and so its own session, and posts back the fields the page
''' rendered, as a browser would send them.
''' </summary>
Public Class FormPage
    Public Const Site As String = "http://127.0.0.1:8080"
    Public Const PagePath As String = "/passwords/shared/addpasswordlist.aspx"

    ''' <summary>
    ''' Each FormPage has its own cookie container, which keeps sessions apart. Redirects are not
    ''' followed, so tests read the 302 status and Location themselves.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer, .AllowAutoRedirect = False})
    ''' <summary>
    ''' Set once by Open and reused by every PostBack, so NodeID and private in the query also reach
    ''' the save.
    ''' </summary>
    Private url As String
    Public Html As String
    Public Status As HttpStatusCode
    Public Location As String
    ''' <summary>
    ''' Field name to value as a browser would submit it, rebuilt from each response. Disabled
    ''' controls and unticked checkboxes are absent.
    ''' </summary>
    Public ReadOnly Fields As New Dictionary(Of String, String)
    ''' <summary>
    ''' The inner HTML of each select by name, kept for Options. Disabled selects are included.
    ''' </summary>
    Public ReadOnly Selects As New Dictionary(Of String, String)

    Public Shared Function Open(ByVal query As String) As FormPage
        Dim page As New FormPage With {.url = Site & PagePath & "?" & query}
        ' .Result blocks until the response is read. The tests run one at a time, because parallel
        ' runs are disabled for the assembly.
        page.Take(page.client.GetAsync(page.url).Result)
        Return page
    End Function

    ''' <summary>Posts the form back as __doPostBack(target) does, with the fields changed first.</summary>
    Public Sub PostBack(ByVal target As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing)
        ' Starts from a copy of the last rendered fields, so the page gets its hidden inputs back
        ' along with any changes.
        Dim form As New Dictionary(Of String, String)(Fields)
        If changes IsNot Nothing Then
            For Each c In changes
                ' A Nothing value removes the field, like an unticked checkbox. Any other value
                ' adds or replaces it.
                If c.Value Is Nothing Then form.Remove(c.Key) Else form(c.Key) = c.Value
            Next
        End If
        form("__EVENTTARGET") = target
        ' Names and values are both URL-encoded, so line breaks from textareas and characters such
        ' as & arrive intact.
        Dim body As String = String.Join("&", form.Select(Function(f) HttpUtility.UrlEncode(f.Key) & "=" & HttpUtility.UrlEncode(f.Value)))
        ' The response replaces all page state, so values read before a postback are stale
        ' afterwards.
        Take(client.PostAsync(url, New StringContent(body, Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Sub

    Private Sub Take(ByVal response As HttpResponseMessage)
        Status = response.StatusCode
        ' OriginalString keeps a relative Location exactly as the server sent it.
        Location = If(response.Headers.Location Is Nothing, Nothing, response.Headers.Location.OriginalString)
        Html = response.Content.ReadAsStringAsync().Result
        Fields.Clear()
        Selects.Clear()
        ' Only attributes written as name="value" are seen, so a bare checked or disabled counts
        ' as absent. Inputs with no type count as text. A checked checkbox is stored as "on"
        ' whatever its value. Image and submit inputs are never sent.
        For Each m As Match In Regex.Matches(Html, "<input ([^>]*)>")
            Dim a As Dictionary(Of String, String) = Attributes(m.Groups(1).Value)
            If Not a.ContainsKey("name") OrElse a.ContainsKey("disabled") Then Continue For
            Dim type As String = If(a.ContainsKey("type"), a("type"), "text")
            If type = "checkbox" Then
                If a.ContainsKey("checked") Then Fields(a("name")) = "on"
            ElseIf type <> "image" AndAlso type <> "submit" Then
                Fields(a("name")) = If(a.ContainsKey("value"), a("value"), "")
            End If
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea ([^>]*)>(.*?)</textarea>", RegexOptions.Singleline)
            Dim a As Dictionary(Of String, String) = Attributes(m.Groups(1).Value)
            ' A newline straight after the opening tag is dropped, as HTML parsing does, and then
            ' the text is decoded.
            If Not a.ContainsKey("disabled") Then Fields(a("name")) = HttpUtility.HtmlDecode(Regex.Replace(m.Groups(2).Value, "^\r?\n", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<select ([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            Dim a As Dictionary(Of String, String) = Attributes(m.Groups(1).Value)
            Selects(a("name")) = m.Groups(2).Value
            ' An option counts as selected only when its value attribute is directly followed by
            ' selected="selected". A select with no match gets no entry in Fields.
            Dim chosen As Match = Regex.Match(m.Groups(2).Value, "<option value=""([^""]*)"" selected=""selected""")
            If Not a.ContainsKey("disabled") AndAlso chosen.Success Then Fields(a("name")) = HttpUtility.HtmlDecode(chosen.Groups(1).Value)
        Next
    End Sub

    Private Shared Function Attributes(ByVal tag As String) As Dictionary(Of String, String)
        Dim a As New Dictionary(Of String, String)
        ' Attribute values are HTML-decoded. A repeated attribute overwrites the earlier one.
        For Each m As Match In Regex.Matches(tag, "([\w-]+)=""([^""]*)""")
            a(m.Groups(1).Value) = HttpUtility.HtmlDecode(m.Groups(2).Value)
        Next
        Return a
    End Function

    ''' <summary>The options of a select, value to text, in their order.</summary>
    Public Function Options(ByVal name As String) As List(Of KeyValuePair(Of String, String))
        ' Values and texts are HTML-decoded and the texts trimmed. A name that is not in Selects
        ' throws from the dictionary lookup.
        Return Regex.Matches(Selects(name), "<option value=""([^""]*)""[^>]*>([^<]*)</option>").Cast(Of Match)().Select(Function(m) New KeyValuePair(Of String, String)(HttpUtility.HtmlDecode(m.Groups(1).Value), HttpUtility.HtmlDecode(m.Groups(2).Value).Trim())).ToList()
    End Function

    Public Function IsDisabled(ByVal id As String) As Boolean
        ' Matches a control whose name comes before disabled="disabled", or whose id comes after
        ' it. The id goes into the pattern unescaped, so it must not contain regex characters.
        Return Regex.IsMatch(Html, "<(input|select|textarea)[^>]* (name=""" & id & """[^>]* disabled=""disabled""|disabled=""disabled""[^>]* id=""" & id & """)")
    End Function
End Class

''' <summary>The site's database, for setting up the tree and reading back what the page stored.</summary>
Public Module Db
    Private Const Connection As String = "Host=127.0.0.1;Port=5432;Database=passwords;Username=app;Password=app"

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using c As New NpgsqlConnection(Connection)
            c.Open()
            Using cmd As New NpgsqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A new folder (or list) at the top of the tree; the signed-in user gets Permission on it.</summary>
    Public Function AddNode(ByVal folder As Boolean, Optional ByVal permission As String = "A", Optional ByVal propagate As Boolean = False) As Integer
        ' The random name keeps nodes unique. The new node then goes at the top of the tree, with
        ' ParentID 0.
        Dim id As Integer = CInt(Scalar("INSERT INTO PasswordLists (PasswordList, Folder, PropagatePermissions) VALUES (@p0, @p1, @p2) RETURNING PasswordListID", "Node " & Guid.NewGuid().ToString("N").Substring(0, 8), folder, propagate))
        Scalar("INSERT INTO TreeViewState (PasswordListID, ParentID) VALUES (@p0, 0)", id)
        ' An empty permission leaves the signed-in user with no row on the node.
        If permission <> "" Then Scalar("INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) VALUES (@p0, 'admin', @p1)", id, permission)
        Return id
    End Function

    ''' <summary>Runs the action with one of the signed-in user's settings changed, then puts it back.</summary>
    Public Sub WithSetting(ByVal name As String, ByVal value As String, ByVal action As Action)
        ' Nothing means the setting had no row, so the Finally block deletes the row instead of
        ' restoring a value.
        Dim old As Object = Scalar("SELECT SettingValue FROM UserSettings WHERE UserID = 'admin' AND SettingName = @p0", name)
        ' An upsert keyed on user and setting name, so the value is set whether or not a row
        ' already exists.
        Scalar("INSERT INTO UserSettings VALUES ('admin', @p0, @p1) ON CONFLICT (UserID, SettingName) DO UPDATE SET SettingValue = @p1", name, value)
        Try
            action()
        Finally
            If old Is Nothing Then
                Scalar("DELETE FROM UserSettings WHERE UserID = 'admin' AND SettingName = @p0", name)
            Else
                Scalar("UPDATE UserSettings SET SettingValue = @p1 WHERE UserID = 'admin' AND SettingName = @p0", name, old)
            End If
        End Try
    End Sub
End Module
