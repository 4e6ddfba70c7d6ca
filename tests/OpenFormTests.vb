''' <summary>
''' Checks what the add-list form shows when it first loads, and where it redirects when the user
''' may not add a list. Each test drives the running site through FormPage and sets up its rows
''' through the Db helpers. Every test makes its own top-level nodes with AddNode, so names and IDs
''' never clash between runs. The redirect theory picks its setup from the situation string and then
''' expects a 302 to the matching page.
''' </summary>
Public Class OpenFormTests

    <Fact>
    Public Sub OpensFormFilledFromTheDatabase()
        Dim folder As Integer = AddNode(True)
        Dim list As Integer = AddNode(False)
        ' The copy box labels a list by its tree path. For a top-level node that path is a
        ' backslash followed by the node's name.
        Dim listName As String = CStr(Scalar("SELECT PasswordList FROM PasswordLists WHERE PasswordListID = @p0", list))
        Dim template As String = Scalar("INSERT INTO PasswordListTemplates (PasswordList) VALUES ('Template') RETURNING PasswordListTemplateID").ToString()
        ' Gives the signed-in user permission 'A' on the template, so the template can be expected
        ' in both template boxes.
        Scalar("INSERT INTO PasswordListTemplatePermissions VALUES (@p0, 'admin', 'A')", CInt(template))

        Dim page As FormPage = FormPage.Open("NodeID=" & folder & "&private=false")

        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Equal("1", page.Fields("PasswordStrengthComboBox"))
        Assert.Contains(page.Options("PasswordGeneratorComboBox"), Function(o) o.Key = "1")
        Assert.Contains(page.Options("CopyTemplate"), Function(o) o.Key = template)
        Assert.Contains(page.Options("CopyPermissionsTemplate"), Function(o) o.Key = template)
        Assert.Contains(page.Options("CopyPasswordList"), Function(o) o.Key = list.ToString() AndAlso o.Value = "\" & listName)
        ' Folders must not be offered as lists to copy settings from.
        Assert.DoesNotContain(page.Options("CopyPasswordList"), Function(o) o.Key = folder.ToString())
        Assert.Contains(page.Options("ImageComboBox"), Function(o) o.Key = "server.png")
    End Sub

    <Theory>
    <InlineData("not a folder", "/help/nonfolder.aspx")>
    <InlineData("guest", "/error/parentfolderpermissions.aspx?Permissions=Guest")>
    <InlineData("no rights", "/help/preventaddpasswordlist.aspx")>
    <InlineData("private under propagating folder", "/help/preventaddprivatelist.aspx")>
    <InlineData("no strength policies", "/error/recordnotfound.aspx")>
    Public Sub RedirectsWhenTheUserMayNotAddHere(ByVal situation As String, ByVal target As String)
        Dim page As FormPage = Nothing
        Select Case situation
            Case "not a folder"
                ' NestedPasswordLists is False only while the page loads, so a list node given as
                ' NodeID is treated as not a folder. WithSetting puts the old value back
                ' afterwards.
                WithSetting("NestedPasswordLists", "False", Sub() page = FormPage.Open("NodeID=" & AddNode(False) & "&private=false"))
            Case "guest"
                page = FormPage.Open("NodeID=" & AddNode(True, "G") & "&private=false")
            Case "no rights"
                ' An empty permission makes AddNode skip the permission row, so the user has no
                ' rights on the folder.
                page = FormPage.Open("NodeID=" & AddNode(True, "") & "&private=false")
            Case "private under propagating folder"
                ' The third AddNode argument makes the folder propagate its permissions, and
                ' private=true asks for a private list under it.
                page = FormPage.Open("NodeID=" & AddNode(True, "A", True) & "&private=true")
            Case "no strength policies"
                Dim folder As Integer = AddNode(True)
                ' Swaps the policies table for an empty copy with the same columns. The Finally
                ' block swaps the real table back even if the request throws, because later tests
                ' need its rows.
                Scalar("ALTER TABLE PasswordStrengthPolicies RENAME TO SavedPolicies; CREATE TABLE PasswordStrengthPolicies (LIKE SavedPolicies)")
                Try
                    page = FormPage.Open("NodeID=" & folder & "&private=false")
                Finally
                    Scalar("DROP TABLE PasswordStrengthPolicies; ALTER TABLE SavedPolicies RENAME TO PasswordStrengthPolicies")
                End Try
        End Select
        ' Found is HTTP 302. FormPage does not follow redirects, so Location holds the target
        ' exactly as the server sent it.
        Assert.Equal(HttpStatusCode.Found, page.Status)
        Assert.Equal(target, page.Location)
    End Sub

End Class
