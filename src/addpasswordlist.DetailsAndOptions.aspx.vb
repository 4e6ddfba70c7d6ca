' Code behind the page for adding a password list: it fills the form from an existing password
' list or template, puts fixed defaults back, and keeps related controls in step as options
' change. QueryPasswordListDetails looks up one record and copies its settings into the controls,
' while ResetPasswordListDetails and ResetColumnSettings restore hard-coded defaults. The event
' handlers enforce pairings between controls: the two copy-permissions combo boxes disable each
' other, a private list cannot copy permissions from a list, and enabling password resets switches
' on the columns and schedule it depends on. State is shared through the session:
' CopyTemplateFields, ExportPrivatePasswordLists and AllowADActions are read here, and
' CopiedAuthenticationPassword is written here for the save step.
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' An empty PasswordListTemplateID means PasswordListID names an existing password list to
    ''' copy; otherwise the template is queried and PasswordListID is not used for the lookup.
    ''' Either way the single ID is wrapped in a one-element array, because both query methods take
    ''' an array of record IDs.
    ''' </summary>
    Sub QueryPasswordListDetails(PasswordListID As String, PasswordListTemplateID As String)

        Dim dt As DataTable

        If PasswordListTemplateID = "" Then

            Dim RecordIDs(0) As String
            RecordIDs(0) = PasswordListID
            dt = Passwordstate.PasswordList.QueryPasswordLists(RecordIDs)

        Else

            Dim RecordIDs(0) As String
            RecordIDs(0) = PasswordListTemplateID
            dt = Passwordstate.PasswordListTemplate.QueryAllPasswordListTemplates(RecordIDs)

        End If

        ' No matching record stores the page path and method name in the session for the error
        ' page. The redirect passes False, so the response is not ended and the code after this If
        ' (Dispose, image setup) still runs.
        If dt.Rows.Count = 0 Then

            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else

            Dim CopySettings() As String
            Dim PasswordResetSchedule() As String

            ' Only one ID is queried, so one row is expected; if several came back, each row
            ' overwrites the controls and the last row's values win.
            For Each dr As DataRow In dt.Rows

                ' CopyTemplateFields is a colon-separated pair of flags: part 0 decides whether
                ' the name is copied, part 1 the description, e.g. "True:False" copies the name
                ' and keeps the typed description. Fewer than two parts makes CopySettings(1)
                ' throw an index error.
                CopySettings = Session("CopyTemplateFields").Split(New Char() {":"c})

                If CopySettings(0) = "True" Then
                    PasswordList.Text = dr("PasswordList").ToString()
                End If
                If CopySettings(1) = "True" Then
                    Description.Text = dr("Description").ToString()
                End If

                RadEditor1.Content = dr("Guide").ToString()
                ' The Boolean columns are assigned straight to Checked and rely on Visual Basic's
                ' implicit conversion of the column value to Boolean.
                AllowExport.Checked = dr("AllowExport")
                TimeBasedAccessRequired.Checked = dr("TimeBasedAccessRequired")
                HandshakeApprovalRequired.Checked = dr("HandshakeApprovalRequired")
                PasswordResetEnabled.Checked = dr("PasswordResetEnabled")
                ForcePasswordGenerator.Checked = dr("ForcePasswordGenerator")
                HidePasswords.Checked = dr("HidePasswords")
                ShowGuide.Checked = dr("ShowGuide")

                ' Setting SelectedValue to the stored ID string selects the combo item whose value
                ' matches it.
                PasswordStrengthComboBox.SelectedValue = dr("PasswordStrengthPolicyID").ToString()
                PasswordGeneratorComboBox.SelectedValue = dr("PasswordGeneratorID").ToString()

                CodePage.SelectedValue = dr("CodePage").ToString()

                ' A stored value of "0" means reuse prevention is off; the box is then disabled
                ' but shows 5, the same default ResetPasswordListDetails uses. E.g. a stored 10
                ' gives a checked box, text "10", enabled.
                If dr("PreventPasswordReuse").ToString() <> "0" Then

                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = dr("PreventPasswordReuse").ToString()
                    PreventPasswordReuse.Enabled = True

                Else

                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False

                End If

                ' Type "1" is the only type that shows the AuthPassword panel.
                AuthenticationType.SelectedValue = dr("AuthenticationType").ToString()
                If AuthenticationType.SelectedValue = "1" Then

                    AuthPassword.Style("Display") = "block"
                    ' The stored password stays on the server, in the session, and is not written
                    ' into the page; Save uses it when the Password box is left empty.
                    Session("CopiedAuthenticationPassword") = dr("AuthenticationPassword").ToString()

                Else

                    AuthPassword.Style("Display") = "none"

                End If

                ' Type "0" disables and clears the per-session option; any other type enables it
                ' and copies the stored AuthenticationPerSession value.
                If AuthenticationType.SelectedValue = "0" Then

                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False

                Else

                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = dr("AuthenticationPerSession")

                End If

                PreventExpiryDateModification.Checked = dr("PreventExpiryDateModification")

                ' The value is compared with False after implicit conversion, so a stored 0 turns
                ' the option off with text 0, while e.g. 30 checks the option and shows 30 as the
                ' number.
                If dr("ResetExpiryDate") = False Then

                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0

                Else

                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = dr("ResetExpiryDate")

                End If

                ' A stored 0 means no fixed expiry setting; any other number checks the option and
                ' is shown in the enabled box.
                If dr("SetExpiryDate") = 0 Then

                    SetExpiryDateOption.Checked = False
                    SetExpiryDate.Enabled = False
                    SetExpiryDate.Text = 0

                Else

                    SetExpiryDateOption.Checked = True
                    SetExpiryDate.Enabled = True
                    SetExpiryDate.Text = dr("SetExpiryDate")

                End If

                PreventDragDrop.Checked = dr("PreventDragDrop")
                PreventBadPasswordUse.Checked = dr("PreventBadPasswordUse")
                ProvideAccessReason.Checked = dr("ProvideAccessReason")
                ShowActiveDirectoryActions.Checked = dr("ShowActiveDirectoryActions")
                EnablePasswordResetSchedule.Checked = dr("EnablePasswordResetSchedule")
                ' The schedule is stored as "hour:minute", e.g. "02:30" selects hour "02" and
                ' minute "30"; the same two-digit form appears as "00" in
                ' EnablePasswordResetSchedule_CheckedChanged. A value without a colon makes index
                ' 1 throw.
                PasswordResetSchedule = dr("PasswordResetSchedule").Split(New Char() {":"c})
                AG_HourRadComboBox.SelectedValue = PasswordResetSchedule(0)
                AG_MinuteRadComboBox.SelectedValue = PasswordResetSchedule(1)
                AddDaysToExpiryDate.Text = dr("AddDaysToExpiryDate")

            Next

        End If

        ' Runs on both branches, including after the not-found redirect.
        dt.Dispose()

        ' Width 285 goes with NodeImage being shown beside the combo box; ResetPasswordListDetails
        ' restores 307 and hides the image.
        ImageComboBox.Width = 285

        ' The image comes from the selector that supplied the record, using the same
        ' empty-template test as the lookup above.
        If PasswordListTemplateID = "" Then
            NodeImage.ImageUrl = CopyPasswordList.SelectedItem.ImageUrl
        Else
            NodeImage.ImageUrl = CopyTemplate.SelectedItem.ImageUrl
        End If

        ' A source with no image falls back to the default key bullet.
        If NodeImage.ImageUrl = "" Then
            NodeImage.ImageUrl = "~/images/bullet_key.png"
        End If

        NodeImage.Visible = True

        Dim i As Integer = 0

        ' Selects the first image item whose URL equals the source's image URL and stops there;
        ' with no match the combo box selection is left as it was. The fallback bullet image set
        ' above is not used for this match.
        For i = 0 To ImageComboBox.Items.Count - 1
            If PasswordListTemplateID = "" Then
                If ImageComboBox.Items(i).ImageUrl = CopyPasswordList.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(i).Selected = True
                    Exit For
                End If
            Else
                If ImageComboBox.Items(i).ImageUrl = CopyTemplate.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(i).Selected = True
                    Exit For
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Restores the field-column defaults: user name, description, password, strength, expiry date
    ''' and notes are on, account type and the ten generic fields are off. Each generic field n gets
    ''' the label "Generic Field n", field type "1", no strength policy or generator, and empty
    ''' select and radio values.
    ''' </summary>
    Sub ResetColumnSettings()
        UserNameCheckBox.Checked = True
        UserNameRequiredCheckBox.Checked = False
        DescriptionCheckBox.Checked = True
        DescriptionRequiredCheckBox.Checked = False
        AccountTypeCheckBox.Checked = False
        AccountTypeRequiredCheckBox.Checked = False
        ' Only the exact query value "false" leaves the URL column off; "true", any other value or
        ' no value turns it on.
        If Request.QueryString("private") = "false" Then
            URLCheckBox.Checked = False
        Else
            URLCheckBox.Checked = True
        End If
        URLRequiredCheckBox.Checked = False
        PasswordCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        PasswordStrengthCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        ExpiryDateCheckBox.Checked = True
        ExpiryDateRequiredCheckBox.Checked = False
        NotesCheckBox.Checked = True
        NotesRequiredCheckBox.Checked = False
        GenericField1CheckBox.Checked = False
        GenericField1RequiredCheckBox.Checked = False
        GenericField1Label.Text = "Generic Field 1"
        GenericField1Textbox.Text = "Generic Field 1"
        GenField1FieldType.SelectedValue = "1"
        GenField1PasswordStrengthPolicy.SelectedValue = ""
        GenField1PasswordGenerator.SelectedValue = ""
        SelectField1Values.Text = ""
        RadioField1Values.Text = ""
        GenericField1EncryptCheckBox.Checked = False
        GenericField2CheckBox.Checked = False
        GenericField2RequiredCheckBox.Checked = False
        GenericField2Label.Text = "Generic Field 2"
        GenericField2Textbox.Text = "Generic Field 2"
        GenField2FieldType.SelectedValue = "1"
        GenField2PasswordStrengthPolicy.SelectedValue = ""
        GenField2PasswordGenerator.SelectedValue = ""
        SelectField2Values.Text = ""
        RadioField2Values.Text = ""
        GenericField2EncryptCheckBox.Checked = False
        GenericField3CheckBox.Checked = False
        GenericField3RequiredCheckBox.Checked = False
        GenericField3Label.Text = "Generic Field 3"
        GenericField3Textbox.Text = "Generic Field 3"
        GenField3FieldType.SelectedValue = "1"
        GenField3PasswordStrengthPolicy.SelectedValue = ""
        GenField3PasswordGenerator.SelectedValue = ""
        SelectField3Values.Text = ""
        RadioField3Values.Text = ""
        GenericField3EncryptCheckBox.Checked = False
        GenericField4CheckBox.Checked = False
        GenericField4RequiredCheckBox.Checked = False
        GenericField4Label.Text = "Generic Field 4"
        GenericField4Textbox.Text = "Generic Field 4"
        GenField4FieldType.SelectedValue = "1"
        GenField4PasswordStrengthPolicy.SelectedValue = ""
        GenField4PasswordGenerator.SelectedValue = ""
        SelectField4Values.Text = ""
        RadioField4Values.Text = ""
        GenericField4EncryptCheckBox.Checked = False
        GenericField5CheckBox.Checked = False
        GenericField5RequiredCheckBox.Checked = False
        GenericField5Label.Text = "Generic Field 5"
        GenericField5Textbox.Text = "Generic Field 5"
        GenField5FieldType.SelectedValue = "1"
        GenField5PasswordStrengthPolicy.SelectedValue = ""
        GenField5PasswordGenerator.SelectedValue = ""
        SelectField5Values.Text = ""
        RadioField5Values.Text = ""
        GenericField5EncryptCheckBox.Checked = False
        GenericField6CheckBox.Checked = False
        GenericField6RequiredCheckBox.Checked = False
        GenericField6Label.Text = "Generic Field 6"
        GenericField6Textbox.Text = "Generic Field 6"
        GenField6FieldType.SelectedValue = "1"
        GenField6PasswordStrengthPolicy.SelectedValue = ""
        GenField6PasswordGenerator.SelectedValue = ""
        SelectField6Values.Text = ""
        RadioField6Values.Text = ""
        GenericField6EncryptCheckBox.Checked = False
        GenericField7CheckBox.Checked = False
        GenericField7RequiredCheckBox.Checked = False
        GenericField7Label.Text = "Generic Field 7"
        GenericField7Textbox.Text = "Generic Field 7"
        GenField7FieldType.SelectedValue = "1"
        GenField7PasswordStrengthPolicy.SelectedValue = ""
        GenField7PasswordGenerator.SelectedValue = ""
        SelectField7Values.Text = ""
        RadioField7Values.Text = ""
        GenericField7EncryptCheckBox.Checked = False
        GenericField8CheckBox.Checked = False
        GenericField8RequiredCheckBox.Checked = False
        GenericField8Label.Text = "Generic Field 8"
        GenericField8Textbox.Text = "Generic Field 8"
        GenField8FieldType.SelectedValue = "1"
        GenField8PasswordStrengthPolicy.SelectedValue = ""
        GenField8PasswordGenerator.SelectedValue = ""
        SelectField8Values.Text = ""
        RadioField8Values.Text = ""
        GenericField8EncryptCheckBox.Checked = False
        GenericField9CheckBox.Checked = False
        GenericField9RequiredCheckBox.Checked = False
        GenericField9Label.Text = "Generic Field 9"
        GenericField9Textbox.Text = "Generic Field 9"
        GenField9FieldType.SelectedValue = "1"
        GenField9PasswordStrengthPolicy.SelectedValue = ""
        GenField9PasswordGenerator.SelectedValue = ""
        SelectField9Values.Text = ""
        RadioField9Values.Text = ""
        GenericField9EncryptCheckBox.Checked = False
        GenericField10CheckBox.Checked = False
        GenericField10RequiredCheckBox.Checked = False
        GenericField10Label.Text = "Generic Field 10"
        GenericField10Textbox.Text = "Generic Field 10"
        GenField10FieldType.SelectedValue = "1"
        GenField10PasswordStrengthPolicy.SelectedValue = ""
        GenField10PasswordGenerator.SelectedValue = ""
        SelectField10Values.Text = ""
        RadioField10Values.Text = ""
        GenericField10EncryptCheckBox.Checked = False
    End Sub

    ''' <summary>
    ''' Puts the list-detail controls back to fixed defaults: export allowed, reuse prevention on at
    ''' 5, drag-drop and bad-password prevention on, and a blank API key. The private option is
    ''' shown and re-enabled unchecked, and the image combo returns to width 307 with NodeImage
    ''' hidden, undoing QueryPasswordListDetails's layout.
    ''' </summary>
    Sub ResetPasswordListDetails()

        PasswordList.Text = ""
        Description.Text = ""
        RadEditor1.Content = ""
        AllowExport.Checked = True
        TimeBasedAccessRequired.Checked = False
        HandshakeApprovalRequired.Checked = False
        PasswordResetEnabled.Checked = False
        ForcePasswordGenerator.Checked = False
        HidePasswords.Checked = False
        ShowGuide.Checked = False

        MarkAsPrivateDiv.Visible = True
        PrivatePasswordList.Checked = False
        PrivatePasswordList.Enabled = True

        ImageComboBox.Width = 307

        NodeImage.Visible = False
        ImageComboBox.SelectedValue = ""

        PasswordGeneratorComboBox.SelectedValue = ""
        CodePage.SelectedValue = ""

        PreventPasswordReuseCheckBox.Checked = True
        PreventPasswordReuse.Text = "5"
        PreventPasswordReuse.Enabled = True

        PreventDragDrop.Checked = True
        PreventBadPasswordUse.Checked = True
        ProvideAccessReason.Checked = False

        PreventExpiryDateModification.Checked = False

        ExpiryDateResetOption.Checked = False
        ' Expiry reset goes back to off with 0, matching how QueryPasswordListDetails shows a
        ' stored 0.
        ResetExpiryDate.Text = 0
        ResetExpiryDate.Enabled = False

        AuthenticationPerSession.Checked = False

        APIKey.Text = ""

    End Sub

    ''' <summary>
    ''' A private list cannot copy permissions from another list, so that combo box is disabled and
    ''' reset to value 0.
    ''' </summary>
    Protected Sub PrivatePasswordList_CheckedChanged(sender As Object, e As EventArgs) Handles PrivatePasswordList.CheckedChanged

        If PrivatePasswordList.Checked Then
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0
            ' When the session setting forbids exporting private lists, export is unchecked and
            ' locked, and the tooltip explains why. Unchecking private re-enables only the
            ' copy-permissions combo box.
            If Session("ExportPrivatePasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            End If

        Else
            CopyPermissionsPasswordList.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' "0" is the no-selection value; picking a template to copy permissions from locks the
    ''' password-list source, and going back to "0" frees it. The handler below mirrors this, so at
    ''' most one source can be chosen at a time.
    ''' </summary>
    Protected Sub CopyPermissionsTemplate_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsTemplate.SelectedIndexChanged

        If CopyPermissionsTemplate.SelectedValue <> "0" Then
            CopyPermissionsPasswordList.Enabled = False
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If

    End Sub

    Protected Sub CopyPermissionsPasswordList_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsPasswordList.SelectedIndexChanged

        If CopyPermissionsPasswordList.SelectedValue <> "0" Then
            CopyPermissionsTemplate.Enabled = False
        Else
            CopyPermissionsTemplate.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Registering through ScriptManager makes the client-side CancelButtonClicked call run after
    ''' both full and partial postbacks.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

        Dim js As String = "CancelButtonClicked();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "CloseWindow", js, True)

    End Sub

    Protected Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click

        ' Both length arguments are 32, so every generated key has exactly 32 characters.
        APIKey.Text = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

    End Sub

    ''' <summary>
    ''' Turning the schedule off resets it to 00:00 and 90 days; turning it on keeps whatever values
    ''' are present.
    ''' </summary>
    Protected Sub EnablePasswordResetSchedule_CheckedChanged(sender As Object, e As EventArgs) Handles EnablePasswordResetSchedule.CheckedChanged

        If EnablePasswordResetSchedule.Checked = False Then
            AG_HourRadComboBox.SelectedValue = "00"
            AG_MinuteRadComboBox.SelectedValue = "00"
            AddDaysToExpiryDate.Text = "90"
        End If

    End Sub

    ''' <summary>
    ''' Password resets need the account type and user name columns, so both are switched on
    ''' together with the reset schedule.
    ''' </summary>
    Protected Sub PasswordResetEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles PasswordResetEnabled.CheckedChanged

        If PasswordResetEnabled.Checked Then

            AccountTypeCheckBox.Checked = True
            UserNameCheckBox.Checked = True
            EnablePasswordResetSchedule.Checked = True

            ' Active Directory actions stay locked when the session setting disallows them;
            ' otherwise the option is only enabled and left for the user to check.
            If Session("AllowADActions") = False Then
                ShowActiveDirectoryActions.Enabled = False
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
            Else
                ShowActiveDirectoryActions.Enabled = True
            End If

            RadAjaxManager1.Alert("The Password List has been successfully configured for synchronization with other systems. Please refer the User Manual for more information regarding settings/scripts/permissions required for Password Resets.")

        Else

            ' Turning resets off also clears the schedule and locks Active Directory actions,
            ' since that option depends on resets being enabled.
            EnablePasswordResetSchedule.Checked = False
            ShowActiveDirectoryActions.Enabled = False
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."

        End If

    End Sub

    Protected Sub LinkToTemplate_CheckedChanged(sender As Object, e As EventArgs) Handles LinkToTemplate.CheckedChanged

        ' Checking the link locks the form's controls through DisabledControls; unchecking calls
        ' EnableControls.
        If LinkToTemplate.Checked Then
            DisabledControls()
        Else
            EnableControls()
        End If

        ' For a private list, Active Directory actions are forced off after either branch has run,
        ' whatever the branch set them to.
        If Request.QueryString("private") = "true" Then
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.Enabled = False
        End If

    End Sub

End Class
