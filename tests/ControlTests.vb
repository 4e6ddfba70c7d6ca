''' <summary>
''' Drives the password-list form through FormPage. Each test opens the form for a node made by
''' AddNode, posts back from one named control with chosen field values, and then checks the
''' rendered Fields, the IsDisabled state of controls and the raw Html. Changes turns alternating
''' name and value strings into those field values. NewTemplate inserts a template to copy from, and
''' PostedWith runs both the opening and the first postback inside WithSetting so that one setting
''' holds throughout. Most tests post a choice, check its effect, then post 0 or Nothing from the
''' same control and check that the form goes back, reading Fields and Html after each postback as
''' the state of the latest response.
''' </summary>
Public Class ControlTests

    ''' <summary>
    ''' Reads the strings two at a time as a field name and then its value, so callers pass an even
    ''' count. A repeated name keeps its last value, and a Nothing value stays in the dictionary,
    ''' which the tests use for an unticked check box: Changes("A", "1", "B", Nothing) gives A = "1"
    ''' and B = Nothing.
    ''' </summary>
    Private Shared Function Changes(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    Private Shared Function SharedForm() As FormPage
        ' Opens the form with private=false for a fresh node from AddNode(True); tests that need a
        ' private list open their own with private=true.
        Return FormPage.Open("NodeID=" & AddNode(True) & "&private=false")
    End Function

    ''' <summary>A shared-list form opened and posted back while one of the user's settings is changed.</summary>
    Private Shared Function PostedWith(ByVal setting As String, ByVal value As String, ByVal target As String, ByVal fields As Dictionary(Of String, String)) As FormPage
        ' Stays Nothing until WithSetting runs the delegate. The delegate both opens and posts, so
        ' the setting is in force for the first render and for the postback, and the returned page
        ' is the one built inside it.
        Dim page As FormPage = Nothing
        WithSetting(setting, value, Sub()
                                        page = SharedForm()
                                        page.PostBack(target, fields)
                                    End Sub)
        Return page
    End Function

    Private Shared Function NewTemplate() As Integer
        ' These values are what the copy tests look for: "Template guide" in RadEditor1, a ticked
        ' HidePasswords, "server.png" in the image chooser and "Asset Tag" in
        ' GenericField1Textbox. Name and description show up only when the CopyTemplateFields
        ' setting allows it.
        Dim id As Integer = CInt(Scalar("INSERT INTO PasswordListTemplates (PasswordList, Description, ImageFileName, Guide, HidePasswords, GenericField1_Settings) VALUES ('Template name', 'Template description', 'server.png', 'Template guide', true, 'True;True;Asset Tag;1;;;;True') RETURNING PasswordListTemplateID"))
        ' The values are positional, so their order must match the columns of
        ' PasswordListTemplatePermissions. The row gives 'admin' an entry for the new template.
        Scalar("INSERT INTO PasswordListTemplatePermissions VALUES (@p0, 'admin', 'A')", id)
        Return id
    End Function

    <Theory>
    <InlineData("True:True")>
    <InlineData("False:False")>
    Public Sub CopyTemplateFillsTheFormAndColumnsAndBackResetsThem(ByVal copyFields As String)
        Dim template As Integer = NewTemplate()
        Dim page As FormPage = PostedWith("CopyTemplateFields", copyFields, "CopyTemplate", Changes("CopyTemplate", template.ToString()))
        Assert.Equal("Template guide", page.Fields("RadEditor1"))
        Assert.Equal("on", page.Fields("HidePasswords"))
        Assert.Equal("server.png", page.Fields("ImageComboBox"))
        Assert.Equal("Asset Tag", page.Fields("GenericField1Textbox"))
        Assert.Equal("on", page.Fields("GenericField1EncryptCheckBox"))
        Assert.Equal(copyFields = "True:True", page.Fields("PasswordList") = "Template name")
        Assert.Equal(copyFields = "True:True", page.Fields("Description") = "Template description")
        ' While a template is being copied, the copy-from-list chooser is disabled, so only one
        ' source is used at a time.
        Assert.True(page.IsDisabled("CopyPasswordList"))

        ' Posting "0" clears the choice. Guide and HidePasswords go empty, the generic field name
        ' goes back to "Generic Field 1", and unticked boxes are missing from Fields altogether.
        page.PostBack("CopyTemplate", Changes("CopyTemplate", "0"))
        Assert.Equal("", page.Fields("RadEditor1"))
        Assert.False(page.Fields.ContainsKey("HidePasswords"))
        Assert.Equal("Generic Field 1", page.Fields("GenericField1Textbox"))
        Assert.False(page.Fields.ContainsKey("GenericField1EncryptCheckBox"))
        Assert.False(page.IsDisabled("CopyPasswordList"))
        ' With no template chosen, linking to one is disabled.
        Assert.True(page.IsDisabled("LinkToTemplate"))
    End Sub

    <Theory>
    <InlineData("AllowUnlinkingTemplate", "True")>
    <InlineData("AllowUnlinkingTemplate", "False")>
    <InlineData("AutoSelectLinkTemplate", "True")>
    Public Sub CopyTemplateHonoursTheLinkSettings(ByVal setting As String, ByVal value As String)
        Dim template As Integer = NewTemplate()
        Dim page As FormPage = PostedWith(setting, value, "CopyTemplate", Changes("CopyTemplate", template.ToString()))
        ' LinkToTemplate is disabled only when unlinking is not allowed, and it is left unticked
        ' either way. With AutoSelectLinkTemplate it comes ticked, and linked settings such as the
        ' password strength chooser lock at once.
        If setting = "AllowUnlinkingTemplate" Then
            Assert.Equal(value = "False", page.IsDisabled("LinkToTemplate"))
            Assert.False(page.Fields.ContainsKey("LinkToTemplate"))
        Else
            Assert.Equal("on", page.Fields("LinkToTemplate"))
            Assert.True(page.IsDisabled("PasswordStrengthComboBox"))
        End If
    End Sub

    <Fact>
    Public Sub CopyTemplateOnAPrivateListKeepsThePrivateRestrictions()
        Dim template As Integer = NewTemplate()
        ' The template asks for time-based access, but the private list must keep that box
        ' disabled and unticked.
        Scalar("UPDATE PasswordListTemplates SET TimeBasedAccessRequired = true WHERE PasswordListTemplateID = @p0", template)
        Dim page As FormPage = FormPage.Open("NodeID=" & AddNode(True) & "&private=true")
        page.PostBack("CopyTemplate", Changes("CopyTemplate", template.ToString()))
        Assert.True(page.IsDisabled("TimeBasedAccessRequired"))
        Assert.True(page.IsDisabled("HandshakeApprovalRequired"))
        ' Matches a checked attribute anywhere after the id inside the same tag, so this assumes
        ' the id is rendered before any checked attribute.
        Assert.False(Regex.IsMatch(page.Html, "id=""TimeBasedAccessRequired""[^>]*checked"))
    End Sub

    <Fact>
    Public Sub CopyPasswordListFillsTheFormAndBackResetsIt()
        Dim list As Integer = AddNode(False)
        ' Gives the source list a guide and HidePasswords, so the copy shows up in RadEditor1 and
        ' HidePasswords.
        Scalar("UPDATE PasswordLists SET HidePasswords = true, Guide = 'List guide' WHERE PasswordListID = @p0", list)
        Dim page As FormPage = SharedForm()
        page.PostBack("CopyPasswordList", Changes("CopyPasswordList", list.ToString()))
        Assert.Equal("List guide", page.Fields("RadEditor1"))
        Assert.Equal("on", page.Fields("HidePasswords"))
        Assert.True(page.IsDisabled("CopyTemplate"))

        page.PostBack("CopyPasswordList", Changes("CopyPasswordList", "0"))
        Assert.Equal("", page.Fields("RadEditor1"))
        Assert.False(page.Fields.ContainsKey("HidePasswords"))
        Assert.False(page.IsDisabled("CopyTemplate"))
    End Sub

    <Fact>
    Public Sub TheImageChooserShowsTheChosenImage()
        Dim page As FormPage = SharedForm()
        ' A chosen image renders NodeImage from /images/LookupImages. Posting the empty value
        ' renders no image tag at all.
        page.PostBack("ImageComboBox", Changes("ImageComboBox", "server.png"))
        Assert.Matches("<img id=""NodeImage"" src=""/images/LookupImages/server.png""", page.Html)
        page.PostBack("ImageComboBox", Changes("ImageComboBox", ""))
        Assert.DoesNotContain("id=""NodeImage""", page.Html)
    End Sub

    ''' <summary>
    ''' The markup keeps the PrivatePasswordList check box hidden, so a list is marked as private by
    ''' opening the form with private=true.
    ''' </summary>
    <Theory>
    <InlineData("True")>
    <InlineData("False")>
    Public Sub MarkingAsPrivateStopsCopyingPermissionsFromAList(ByVal exportPrivate As String)
        Dim page As FormPage = Nothing
        WithSetting("ExportPrivatePasswordLists", exportPrivate, Sub() page = FormPage.Open("NodeID=" & AddNode(True) & "&private=true"))
        Assert.Contains("This will be a Private Password List", page.Html)
        Assert.True(page.IsDisabled("CopyPermissionsPasswordList"))
        ' AllowExport is disabled only when ExportPrivatePasswordLists is "False". Copying
        ' permissions from a list is disabled in both cases.
        Assert.Equal(exportPrivate = "False", page.IsDisabled("AllowExport"))
    End Sub

    <Theory>
    <InlineData("CopyPermissionsTemplate", "CopyPermissionsPasswordList")>
    <InlineData("CopyPermissionsPasswordList", "CopyPermissionsTemplate")>
    Public Sub ChoosingOnePermissionSourceDisablesTheOther(ByVal box As String, ByVal other As String)
        ' The source must fit the box: a template id for the template chooser and a list node for
        ' the list chooser.
        Dim source As Integer = If(box = "CopyPermissionsTemplate", NewTemplate(), AddNode(False))
        Dim page As FormPage = SharedForm()
        page.PostBack(box, Changes(box, source.ToString()))
        Assert.True(page.IsDisabled(other))
        page.PostBack(box, Changes(box, "0"))
        Assert.False(page.IsDisabled(other))
    End Sub

    <Theory>
    <InlineData("True")>
    <InlineData("False")>
    Public Sub LinkToTemplateLocksTheTemplateSettings(ByVal allowImageChange As String)
        Dim page As FormPage = PostedWith("AllowImageChangeLinkingTemplate", allowImageChange, "LinkToTemplate", Changes("LinkToTemplate", "on"))
        For Each name As String In {"PasswordStrengthComboBox", "AuthenticationType", "PreventDragDrop", "UserNameCheckBox", "GenField10FieldType", "GenericField10EncryptCheckBox"}
            Assert.True(page.IsDisabled(name), name)
        Next
        ' The image chooser stays enabled while linked only if AllowImageChangeLinkingTemplate is
        ' "True".
        Assert.Equal(allowImageChange = "False", page.IsDisabled("ImageComboBox"))

        ' Nothing stands for unticking LinkToTemplate. Every control that was locked, the image
        ' chooser included, must be enabled again.
        page.PostBack("LinkToTemplate", Changes("LinkToTemplate", Nothing))
        For Each name As String In {"PasswordStrengthComboBox", "AuthenticationType", "PreventDragDrop", "UserNameCheckBox", "GenField10FieldType", "GenericField10EncryptCheckBox", "ImageComboBox"}
            Assert.False(page.IsDisabled(name), name)
        Next
    End Sub

    <Theory>
    <InlineData("True")>
    <InlineData("False")>
    Public Sub EnablingPasswordResetsForcesTheColumnsAndShowsTheAlert(ByVal allowADActions As String)
        ' UserNameCheckBox is posted unticked, so its "on" afterwards shows that enabling resets
        ' ticked it.
        Dim page As FormPage = PostedWith("AllowADActions", allowADActions, "PasswordResetEnabled", Changes("PasswordResetEnabled", "on", "UserNameCheckBox", Nothing))
        Assert.Equal("on", page.Fields("UserNameCheckBox"))
        Assert.Equal("on", page.Fields("AccountTypeCheckBox"))
        Assert.Equal("on", page.Fields("EnablePasswordResetSchedule"))
        Assert.Contains("alert(""The Password List has been successfully configured", page.Html)
        Assert.Equal(allowADActions = "False", page.IsDisabled("ShowActiveDirectoryActions"))

        page.PostBack("PasswordResetEnabled", Changes("PasswordResetEnabled", Nothing))
        Assert.False(page.Fields.ContainsKey("EnablePasswordResetSchedule"))
        ' Unticking resets also unticks the schedule and disables the Active Directory actions
        ' whatever AllowADActions says.
        Assert.True(page.IsDisabled("ShowActiveDirectoryActions"))
    End Sub

    <Fact>
    Public Sub UntickingTheResetScheduleSetsMidnightAndNinetyDays()
        Dim page As FormPage = SharedForm()
        ' With the schedule ticked, the posted hour "05" is kept. Unticking it must replace the
        ' hour, minute and days with 00, 00 and 90.
        page.PostBack("EnablePasswordResetSchedule", Changes("EnablePasswordResetSchedule", "on", "AG_HourRadComboBox", "05", "AG_MinuteRadComboBox", "15", "AddDaysToExpiryDate", "30"))
        Assert.Equal("05", page.Fields("AG_HourRadComboBox"))
        page.PostBack("EnablePasswordResetSchedule", Changes("EnablePasswordResetSchedule", Nothing))
        Assert.Equal("00", page.Fields("AG_HourRadComboBox"))
        Assert.Equal("00", page.Fields("AG_MinuteRadComboBox"))
        Assert.Equal("90", page.Fields("AddDaysToExpiryDate"))
    End Sub

    <Fact>
    Public Sub GenerateNewKeyGivesANewHexadecimalKeyEachTime()
        Dim page As FormPage = SharedForm()
        ' The first key is read before the second postback, since Fields then holds the new
        ' response. Both keys must be 32 lowercase hexadecimal characters and must differ.
        page.PostBack("GenerateNewKeyButton")
        Dim first As String = page.Fields("APIKey")
        page.PostBack("GenerateNewKeyButton")
        Assert.Matches("^[0-9a-f]{32}$", first)
        Assert.Matches("^[0-9a-f]{32}$", page.Fields("APIKey"))
        Assert.NotEqual(first, page.Fields("APIKey"))
    End Sub

    <Fact>
    Public Sub CancelAnswersWithCancelButtonClicked()
        Dim page As FormPage = SharedForm()
        page.PostBack("CancelButton")
        ' The page must answer Cancel by calling the CancelButtonClicked script.
        Assert.Contains("CancelButtonClicked();", page.Html)
    End Sub

End Class
