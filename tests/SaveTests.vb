''' <summary>
''' Saves new lists through the form and reads the stored rows back from the database. Many tests
''' then open a fresh form and pick the saved list in the copy-settings box, to check that settings
''' survive the round trip. Saved opens the form, adds a random list name and posts the chosen
''' button. SavedID takes the new ID from the response's start-up script, and Column and Permission
''' read single values by that ID. The order is always Open, then any copy-box postbacks, then the
''' save postback, because each PostBack resends what the previous response rendered.
''' </summary>
Public Class SaveTests

    ''' <summary>The ID in the PasswordListSaved(...) start-up script the page answers with.</summary>
    Private Shared Function SavedID(ByVal page As FormPage) As Integer
        ' Takes the first number after "PasswordListSaved(". If the script is missing, the group
        ' is empty and CInt throws, so a failed save surfaces here as an exception.
        Return CInt(Regex.Match(page.Html, "PasswordListSaved\((\d+), ").Groups(1).Value)
    End Function

    Private Shared Function Column(ByVal id As Integer, ByVal name As String) As String
        ' Casts the column to text in SQL, so booleans read back as 'true' or 'false'. The column
        ' name is spliced into the SQL text, so callers pass only known column names.
        Return Scalar("SELECT " & name & "::text FROM PasswordLists WHERE PasswordListID = @p0", id).ToString()
    End Function

    Private Shared Function Permission(ByVal id As Integer, ByVal user As String) As Object
        ' Returns Nothing when the user has no row for the list. The security-administrator test
        ' relies on this to tell no access from any access.
        Return Scalar("SELECT Permissions FROM PasswordListPermissions WHERE PasswordListID = @p0 AND UserID = @p1", id, user)
    End Function

    ''' <summary>A new form under the folder, with the list chosen in the copy-settings box.</summary>
    Private Shared Function CopyOf(ByVal folder As Integer, ByVal id As Integer) As FormPage
        Dim copy As FormPage = FormPage.Open("NodeID=" & folder & "&private=false")
        ' Posts back with the copy box as the event target and the list's ID as its value. The
        ' tests then expect the form to come back filled from that list.
        copy.PostBack("CopyPasswordList", New Dictionary(Of String, String) From {{"CopyPasswordList", id.ToString()}})
        Return copy
    End Function

    Private Shared Function Saved(ByVal query As String, Optional ByVal button As String = "SaveButton", Optional ByVal fields As Dictionary(Of String, String) = Nothing) As FormPage
        Dim page As FormPage = FormPage.Open(query)
        If fields Is Nothing Then fields = New Dictionary(Of String, String)
        ' A random suffix of eight hex digits keeps list names unique across runs. It also
        ' overwrites any PasswordList value the caller put in fields.
        fields("PasswordList") = "List " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The button name sent as the event target, SaveButton or SaveAddButton, decides which
        ' save path runs.
        page.PostBack(button, fields)
        Return page
    End Function

    <Fact>
    Public Sub SaveStoresEverySettingAndTheCopyBoxReadsThemBack()
        Dim folder As Integer = AddNode(True)
        ' A Nothing value takes the field out of the post, as a browser leaves out an unticked
        ' checkbox. "on" is what a ticked checkbox sends.
        Dim settings As New Dictionary(Of String, String) From {
            {"Description", "Web servers"}, {"ImageComboBox", "server.png"}, {"RadEditor1", "<p>Guide</p>"}, {"AllowExport", Nothing},
            {"TimeBasedAccessRequired", "on"}, {"HandshakeApprovalRequired", "on"}, {"PasswordGeneratorComboBox", "1"}, {"CodePage", "koi8-u"},
            {"PreventPasswordReuse", "7"}, {"AuthenticationType", "1"}, {"Password", "Kept-4417"}, {"PreventExpiryDateModification", "on"},
            {"SetExpiryDateOption", "on"}, {"SetExpiryDate", "30"}, {"ExpiryDateResetOption", "on"}, {"ResetExpiryDate", "45"},
            {"PreventDragDrop", Nothing}, {"ProvideAccessReason", "on"}, {"EnablePasswordResetSchedule", "on"}, {"AG_HourRadComboBox", "02"},
            {"AG_MinuteRadComboBox", "30"}, {"AddDaysToExpiryDate", "60"}, {"APIKey", "0123456789abcdef0123456789abcdef"},
            {"API_RetrievePasswords", "on"}, {"API_UpdatePasswords", Nothing}, {"API_AddPasswords", "on"}, {"API_RetrieveHistory", Nothing}, {"PasswordResetEnabled", "on"}, {"ForcePasswordGenerator", "on"},
            {"HidePasswords", "on"}, {"ShowGuide", "on"}, {"APIAllowedIPRanges", "10.0.0.1" & vbCrLf & "10.0.0.2"}}

        Dim page As FormPage = Saved("NodeID=" & folder & "&private=false", fields:=settings)

        Dim id As Integer = SavedID(page)
        ' With SaveButton the script's second and third arguments are 'True' and '1'. The
        ' SaveAddButton test expects 'False' and '0'.
        Assert.Contains("PasswordListSaved(" & id & ", 'True', '1', '", page.Html)
        Assert.Equal("Web servers", Column(id, "Description"))
        Assert.Equal("server.png", Column(id, "ImageFileName"))
        ' The two lines of the IP box are stored joined by a comma.
        Assert.Equal("10.0.0.1,10.0.0.2", Column(id, "APIAllowedIPs"))
        ' Only the Retrieve and Add API boxes were ticked, and they appear as the first and third
        ' True entries. The other entries are False.
        Assert.Equal("True:False:True:False:False:False", Column(id, "APIFeatures"))
        ' The hour and minute boxes, 02 and 30, are stored as "02:30".
        Assert.Equal("02:30", Column(id, "PasswordResetSchedule"))
        Assert.Equal("false", Column(id, "PrivatePasswordList"))

        Dim copy As FormPage = CopyOf(folder, id)
        For Each name As String In {"ImageComboBox", "RadEditor1", "TimeBasedAccessRequired", "HandshakeApprovalRequired", "PasswordGeneratorComboBox", "CodePage", "PreventPasswordReuse", "AuthenticationType", "PreventExpiryDateModification", "SetExpiryDate", "ResetExpiryDate", "ProvideAccessReason", "EnablePasswordResetSchedule", "AG_HourRadComboBox", "AG_MinuteRadComboBox", "AddDaysToExpiryDate", "PasswordResetEnabled", "ForcePasswordGenerator", "HidePasswords", "ShowGuide"}
            ' Each listed field must come back in the copy form with the value posted earlier. The
            ' field name is the assertion message, so a failure names the field.
            Assert.True(copy.Fields.ContainsKey(name) AndAlso copy.Fields(name) = If(settings(name) = "on", "on", settings(name)), name)
        Next
        ' Unticked boxes stay unticked in the copy, so FormPage leaves them out of Fields.
        Assert.False(copy.Fields.ContainsKey("AllowExport"))
        Assert.False(copy.Fields.ContainsKey("PreventDragDrop"))
        ' The authentication password must not be rendered into the copy form. Saving the copy
        ' must still carry it to the new list.
        Assert.DoesNotContain(settings("Password"), copy.Html)
        ' This save posts the fields that the copy-box postback rendered.
        copy.PostBack("SaveButton", New Dictionary(Of String, String) From {{"PasswordList", "Copy of " & id}})
        Assert.Equal(settings("Password"), Column(SavedID(copy), "AuthenticationPassword"))
    End Sub

    <Fact>
    Public Sub SaveAndAddAnotherStoresTheListAndKeepsTheFormOpen()
        Dim page As FormPage = Saved("NodeID=" & AddNode(True) & "&private=false", "SaveAddButton")
        Dim id As Integer = SavedID(page)
        Assert.Contains("PasswordListSaved(" & id & ", 'False', '0', '", page.Html)
        ' Folder is read back as text, so a list that is not a folder reads "false".
        Assert.Equal("false", Column(id, "Folder"))
    End Sub

    <Fact>
    Public Sub ColumnSettingsAreStoredWithTrimmedValuesAndReadBack()
        Dim folder As Integer = AddNode(True)
        ' " Red , Green,Blue,," has spaces and empty entries that the save must trim and drop.
        ' Field 2 has type 5 with radio values, so its SelectField2Values text is not expected to
        ' be stored.
        Dim page As FormPage = Saved("NodeID=" & folder & "&private=false", fields:=New Dictionary(Of String, String) From {
            {"GenericField1CheckBox", "on"}, {"GenericField1Textbox", "Colour"}, {"GenField1FieldType", "4"}, {"SelectField1Values", " Red , Green,Blue,,"}, {"GenericField1EncryptCheckBox", "on"},
            {"GenericField2CheckBox", "on"}, {"GenField2FieldType", "5"}, {"RadioField2Values", "Yes ,No"}, {"SelectField2Values", "ignored"}})
        Dim id As Integer = SavedID(page)

        ' Settings are stored as parts separated by semicolons. This example starts with the
        ' enabled flag, False, the label and the type, and ends with the trimmed values and the
        ' encrypt flag. The middle parts are not checked.
        Assert.StartsWith("True;False;Colour;4;", Column(id, "GenericField1_Settings"))
        Assert.EndsWith(";Red,Green,Blue;True", Column(id, "GenericField1_Settings"))
        ' Field 2 has no label, which leaves the third part empty. It has no encrypt tick, which
        ' puts False at the end.
        Assert.StartsWith("True;False;;5;", Column(id, "GenericField2_Settings"))
        Assert.EndsWith(";Yes,No;False", Column(id, "GenericField2_Settings"))

        Dim copy As FormPage = CopyOf(folder, id)
        Assert.Equal("Colour", copy.Fields("GenericField1Textbox"))
        Assert.Equal("4", copy.Fields("GenField1FieldType"))
        Assert.Equal("Red,Green,Blue", copy.Fields("SelectField1Values"))
        Assert.Equal("on", copy.Fields("GenericField1EncryptCheckBox"))
        Assert.Equal("Yes,No", copy.Fields("RadioField2Values"))
        ' The label is also rendered in the page as span text.
        Assert.Contains("Colour</span>", copy.Html)
    End Sub

    <Theory>
    <InlineData("false", "M")>
    <InlineData("true", "A")>
    Public Sub TheSavingUserGetsTheNewListPermissionOrAdministratorOnAPrivateList(ByVal isPrivate As String, ByVal expected As String)
        Dim page As FormPage = Nothing
        ' The new-list permission setting is "M" only while the save runs. A shared list is
        ' expected to give the saver "M", and a private list "A".
        WithSetting("NewPasswordListPermissions", "M", Sub() page = Saved("NodeID=" & AddNode(True) & "&private=" & isPrivate))
        Dim id As Integer = SavedID(page)
        Assert.Equal(expected, Permission(id, "admin"))
        ' The query's private value must be stored as PrivatePasswordList, read back as text.
        Assert.Equal(isPrivate, Column(id, "PrivatePasswordList"))
    End Sub

    <Fact>
    Public Sub LinkToTemplateLinksTheNewListToTheChosenTemplate()
        Dim template As Integer = CInt(Scalar("INSERT INTO PasswordListTemplates (PasswordList) VALUES ('Linked') RETURNING PasswordListTemplateID"))
        Scalar("INSERT INTO PasswordListTemplatePermissions VALUES (@p0, 'admin', 'A')", template)
        Dim page As FormPage = FormPage.Open("NodeID=" & AddNode(True) & "&private=false")
        ' Picking the template posts back first, so the chosen template is in the rendered form
        ' when the save is posted.
        page.PostBack("CopyTemplate", New Dictionary(Of String, String) From {{"CopyTemplate", template.ToString()}})
        ' With LinkToTemplate ticked, the saved list must record the chosen template's ID.
        page.PostBack("SaveButton", New Dictionary(Of String, String) From {{"PasswordList", "Linked list"}, {"LinkToTemplate", "on"}})
        Assert.Equal(template.ToString(), Column(SavedID(page), "LinkedTemplateID"))
    End Sub

    <Fact>
    Public Sub LinkToTemplateWithNoTemplateChosenStillSavesTheListIntoTheTree()
        ' NodeID=0 is the top of the tree, and no template is chosen even though LinkToTemplate is
        ' ticked. The list must still save, with ParentID 0.
        Dim page As FormPage = Saved("NodeID=0&private=false", fields:=New Dictionary(Of String, String) From {{"LinkToTemplate", "on"}})
        Dim id As Integer = SavedID(page)
        Assert.Contains("PasswordListSaved(" & id & ", 'True', ", page.Html)
        ' CObj boxes the expected 0, so Assert.Equal compares objects with what ExecuteScalar
        ' returns.
        Assert.Equal(CObj(0), Scalar("SELECT ParentID FROM TreeViewState WHERE PasswordListID = @p0", id))
    End Sub

    <Theory>
    <InlineData("CopyPermissionsPasswordList")>
    <InlineData("CopyPermissionsTemplate")>
    Public Sub PermissionsAreCopiedFromAListOrATemplate(ByVal box As String)
        Dim source As Integer
        ' A list source needs only the second user's "V" row. A template source also gets the
        ' signed-in user's "A" row, as in the other template tests.
        If box = "CopyPermissionsPasswordList" Then
            source = AddNode(False)
            Scalar("INSERT INTO PasswordListPermissions VALUES (@p0, 'bob', 'V')", source)
        Else
            source = CInt(Scalar("INSERT INTO PasswordListTemplates (PasswordList) VALUES ('Permissions') RETURNING PasswordListTemplateID"))
            Scalar("INSERT INTO PasswordListTemplatePermissions VALUES (@p0, 'admin', 'A'), (@p0, 'bob', 'V')", source)
        End If
        Dim folder As Integer = AddNode(True)
        Dim page As FormPage = FormPage.Open("NodeID=" & folder & "&private=false")
        ' The source is picked in its box and posted back before the save, as a user would do it.
        page.PostBack(box, New Dictionary(Of String, String) From {{box, source.ToString()}})
        page.PostBack("SaveButton", New Dictionary(Of String, String) From {{"PasswordList", "Copied permissions"}})

        Dim id As Integer = SavedID(page)
        ' The new list must copy the source's "V" for the second user. That user also gets a "G"
        ' row on the folder, where AddNode gave them nothing.
        Assert.Equal("V", Permission(id, "bob"))
        Assert.Equal("G", Permission(folder, "bob"))
    End Sub

    <Theory>
    <InlineData("A", True)>
    <InlineData("0", False)>
    Public Sub AutoListAdminAccessGivesSecurityAdministratorsAccess(ByVal setting As String, ByVal given As Boolean)
        ' ON CONFLICT DO NOTHING lets the insert pass if the row already exists. The Finally below
        ' removes the row, so later tests see no security administrator.
        Scalar("INSERT INTO SecurityAdministrators VALUES ('secadmin') ON CONFLICT DO NOTHING")
        Dim page As FormPage = Nothing
        Try
            WithSetting("AutoListAdminAccess", setting, Sub() page = Saved("NodeID=" & AddNode(True) & "&private=false"))
        Finally
            Scalar("DELETE FROM SecurityAdministrators WHERE UserID = 'secadmin'")
        End Try
        ' With "A" the security administrator must get some permission row on the new list. With
        ' "0" there must be none, so Permission returns Nothing.
        Assert.Equal(given, Permission(SavedID(page), "secadmin") IsNot Nothing)
    End Sub

    <Fact>
    Public Sub UnderAPropagatingFolderTheListInheritsTheFolderPermissions()
        ' A propagating folder where the signed-in user has "A". The second user's "M" on it must
        ' be inherited by the new list.
        Dim folder As Integer = AddNode(True, "A", True)
        Scalar("INSERT INTO PasswordListPermissions VALUES (@p0, 'bob', 'M')", folder)
        Dim page As FormPage = Saved("NodeID=" & folder & "&private=false")
        Dim id As Integer = SavedID(page)
        Assert.Equal("true", Column(id, "InheritPermissions"))
        Assert.Equal("M", Permission(id, "bob"))
    End Sub

    <Theory>
    <InlineData("NodeID")>
    <InlineData("HiddenSelectedTreeNode")>
    <InlineData("AdminArea")>
    Public Sub TheListIsPlacedInTheTree(ByVal placement As String)
        Dim folder As Integer = AddNode(True)
        Dim folderName As String = CStr(Scalar("SELECT PasswordList FROM PasswordLists WHERE PasswordListID = @p0", folder))
        Dim page As FormPage
        ' The parent can come from the NodeID in the query, from the hidden tree-node field posted
        ' with the save, or be absent when the form is opened from the admin area.
        Select Case placement
            Case "NodeID"
                page = Saved("NodeID=" & folder & "&private=false")
            Case "HiddenSelectedTreeNode"
                page = Saved("private=false", fields:=New Dictionary(Of String, String) From {{"HiddenSelectedTreeNode", folder.ToString()}})
            Case Else
                page = Saved("NavFrom=AdminArea")
        End Select
        Dim id As Integer = SavedID(page)
        ' CInt expects a TreeViewState row for the new list.
        Dim parent As Integer = CInt(Scalar("SELECT ParentID FROM TreeViewState WHERE PasswordListID = @p0", id))
        If placement = "AdminArea" Then
            Assert.Equal(0, parent)
            ' At the top of the tree the path is a single backslash, and the script's third
            ' argument is empty.
            Assert.Equal("\", Column(id, "TreePath"))
            Assert.Contains("PasswordListSaved(" & id & ", 'True', '', '", page.Html)
        Else
            Assert.Equal(folder, parent)
            Assert.Equal("\" & folderName, Column(id, "TreePath"))
            ' Saving into a folder also marks that folder as expanded in the tree state.
            Assert.True(CBool(Scalar("SELECT Expanded FROM TreeViewState WHERE PasswordListID = @p0", folder)))
        End If
    End Sub

End Class
