Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.IO
Imports Telerik.Web.UI

Partial Public Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Reads the form, creates the list through AddPasswordList, then applies column settings,
    ''' template link, permission copies and tree state in that order. It ends by registering a
    ''' startup script that calls PasswordListSaved. A ButtonPressed of "SaveAddAnother" sends
    ''' 'False' as the script's second argument, and any other value sends 'True'.
    ''' </summary>
    Public Sub SavePasswordList(ByVal ButtonPressed As String)

        ' Filled from AddPasswordList's return value. Only the column-settings step checks it
        ' against 0; the later steps use whatever value came back.
        Dim PasswordListID As Integer = 0
        Dim APIFeatures As String
        Dim PrivatePasswordList As Boolean = False
        Dim PreventPasswordReuse As Integer = 0

        PrivatePasswordList = False
        Dim APIAllowedIPs As String = ""

        If Request.QueryString("private") = "true" Then
            PrivatePasswordList = True
        Else
            PrivatePasswordList = False
        End If

        If PreventPasswordReuseCheckBox.Checked Then
            ' CType throws on non-numeric text, so the save stops before anything is stored.
            PreventPasswordReuse = CType(Me.PreventPasswordReuse.Text, Integer)
        End If

        If APIAllowedIPRanges.Text <> "" Then

            For Each ip As String In APIAllowedIPRanges.Text.Split(ControlChars.Cr, ControlChars.Lf)

                If ip <> "" Then
                    APIAllowedIPs = APIAllowedIPs & ip & ","
                End If

            Next

            ' Removes the comma the loop adds after the last entry. If every entry was empty, the
            ' result stays "".
            APIAllowedIPs = APIAllowedIPs.TrimEnd(",")

        End If

        ' An empty password box falls back to the session's copied password. The next check clears
        ' it again unless the chosen authentication type's text is "Use Separate Password".
        If Me.Password.Text = "" Then
            Me.Password.Text = CStr(Session("CopiedAuthenticationPassword"))
        End If

        If Me.AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then
            Me.Password.Text = ""
        End If

        ' Stored as "hour:minute" from the two combos, for example "00" and "30" give "00:30".
        Dim PasswordResetSchedule As String = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue

        ' Six API flags joined by ':', for example "True:False:False:True:False:False", so their
        ' order is fixed. In the save call below, the editor content is cut to 8000 characters,
        ' and CInt/CType on the expiry and add-days boxes throw on non-numeric text.
        APIFeatures = API_RetrievePasswords.Checked & ":" & API_UpdatePasswords.Checked & ":" & API_AddPasswords.Checked & ":" & API_RetrieveHistory.Checked & ":" & API_ReturnBlankPasswords.Checked & ":" & API_ReturnBlankPasswordsGenericFields.Checked

        ' Save the Password List
        PasswordListID = Passwordstate.PasswordList.AddPasswordList(Me.PasswordList.Text, Me.Description.Text, ImageComboBox.SelectedValue, Left(RadEditor1.Content, 8000), AllowExport.Checked, TimeBasedAccessRequired.Checked, HandshakeApprovalRequired.Checked, PrivatePasswordList, CType(PasswordStrengthComboBox.SelectedValue, Integer), PasswordGeneratorComboBox.SelectedValue, CodePage.SelectedValue, PreventPasswordReuse, AuthenticationType.SelectedValue, Me.AuthenticationPerSession.Checked, Me.Password.Text, PreventExpiryDateModification.Checked, CInt(Me.SetExpiryDate.Text), CInt(Me.ResetExpiryDate.Text), PreventDragDrop.Checked, PreventBadPasswordUse.Checked, ProvideAccessReason.Checked, ShowActiveDirectoryActions.Checked, EnablePasswordResetSchedule.Checked, PasswordResetSchedule, CType(AddDaysToExpiryDate.Text, Integer), APIKey.Text, APIFeatures, PasswordResetEnabled.Checked, ForcePasswordGenerator.Checked, HidePasswords.Checked, ShowGuide.Checked, APIAllowedIPs, CStr(Session("ParentSiteID")))

        ' Update Password List Views
        If PasswordListID <> 0 Then
            ' Passes the Integer ID to a String parameter; UpdatePasswordListColumnSettings
            ' converts it back with CInt.
            UpdatePasswordListColumnSettings(PasswordListID)
        End If

        ' Now check to see if we need to link to a Template
        If LinkToTemplate.Checked Then
            ' The template chosen in CopyTemplate becomes the linked template, and the private
            ' flag is passed along.
            Passwordstate.PasswordList.LinkPasswordListToTemplate(CopyTemplate.SelectedValue, PasswordListID, PasswordList.Text, True, PrivatePasswordList)
        End If

        ' Now check to see if we need to copy permissions from a Password List
        If Session("InheritingPermissions") = False Then
            ' Copying from a list and copying from a template are checked separately. Both run if
            ' both combos are non-zero and the list is not inheriting permissions.
            If CopyPermissionsPasswordList.SelectedValue <> 0 Then
                Passwordstate.PasswordList.CopyPermissions(CopyPermissionsPasswordList.SelectedValue, PasswordListID, PasswordList.Text)
            End If
        End If

        ' Now check to see if we need to copy permissions from a Template
        If Session("InheritingPermissions") = False Then
            If CopyPermissionsTemplate.SelectedValue <> 0 Then
                Passwordstate.PasswordListTemplate.CopyTemplatePermissions(CopyPermissionsTemplate.SelectedValue, PasswordListID, PasswordList.Text)
            End If
        End If

        If Request.QueryString("private") = "false" Then
            If Session("InheritingPermissions") = False Then
                ' Treats "" and "0" as off. ToString is called on the session value, so it must be
                ' present whenever this branch is reached.
                If Not Session("AutoListAdminAccess").ToString = "" And Not Session("AutoListAdminAccess").ToString = "0" Then
                    Passwordstate.SecurityAdmin.AddAdminAccessForSecurityAdmins(PasswordListID, PasswordList.Text)
                End If
            End If
        End If

        ' Set the new password list to inherit its security permissions from its parent folder if required
        If Session("InheritingPermissions") = True Then
            ' An inheriting list is first marked as inheriting, then takes a copy of the
            ' permissions of the folder held in ParentHostID.
            Passwordstate.PasswordList.SetPasswordListInheritPermissions(PasswordListID)
            Passwordstate.PasswordList.CloneFolderPermissions(CType(Session("ParentHostID"), Integer), PasswordList.Text, PasswordListID, True)
        End If

        ' Set session variable to newly added Password List name and ID, so when we call ClosePopupWindow() at the end of the page, we can pas these variables back to the main window
        Session("PasswordList") = PasswordList.Text
        Session("PasswordListID") = PasswordListID

        ' Saves from the admin area take the Else branch below. There the tree state record uses
        ' node 0, no expand status or folder-access sync is done, and the script's
        ' authentication-type argument is empty.
        If Request.QueryString("NavFrom") <> "AdminArea" Then

            ' A NodeID in the query string wins over the hidden selected-node field. Both are
            ' parsed with CType, so non-numeric text throws.
            If Request.QueryString("NodeID") <> "" Then
                Passwordstate.PasswordList.AddTreeViewStateRecord(PasswordListID, CType(Request.QueryString("NodeID"), Integer))
            Else
                Passwordstate.PasswordList.AddTreeViewStateRecord(PasswordListID, CType(HiddenSelectedTreeNode.Text, Integer))
            End If

            ' Folder access is synchronised only for non-inheriting lists; inheriting lists
            ' already received the folder's cloned permissions above.
            If Session("InheritingPermissions") = False Then
                Passwordstate.PasswordList.SynchronizeFolderAccess(PasswordListID)
            End If

            ' In both branches this runs after AddTreeViewStateRecord for the new ID.
            Passwordstate.PasswordList.UpdateTreePath(PasswordListID)

            ' Update NodeExpandStatus
            If HiddenSelectedTreeNode.Text <> "0" Then
                ' This is only reached when the hidden field is not "0", even if NodeID is
                ' present. ParentNodeID is set only when PasswordsLoadOnDemand is "True".
                If Request.QueryString("NodeID") <> "" Then
                    Passwordstate.PasswordList.UpdateTreeViewExpandStatus(CType(Request.QueryString("NodeID"), Integer), True)
                    If Session("PasswordsLoadOnDemand") = "True" Then
                        Session("ParentNodeID") = Request.QueryString("NodeID")
                    End If
                Else
                    Passwordstate.PasswordList.UpdateTreeViewExpandStatus(CType(HiddenSelectedTreeNode.Text, Integer), True)
                    If Session("PasswordsLoadOnDemand") = "True" Then
                        Session("ParentNodeID") = HiddenSelectedTreeNode.Text
                    End If
                End If
            End If

            Dim AuthenticationTypePL As String
            Dim QueryStringParamsPLEncrypted As String

            AuthenticationTypePL = AuthenticationType.SelectedValue

            ' The ID goes through XOREncryption with a fixed key string. The result becomes the
            ' script's fourth, quoted argument.
            QueryStringParamsPLEncrypted = Passwordstate.Crypto.XOREncryption("9119", PasswordListID)

            ' Close the Add Password List AJAX Window and pass control parameters
            If ButtonPressed = "SaveAddAnother" Then
                ' With ID 42 this produces PasswordListSaved(42, 'False', '<type>',
                ' '<encrypted>'). 'False' here matches the save-and-add-another mode.
                Dim script As String = "PasswordListSaved(" & PasswordListID & ", 'False', '" & AuthenticationTypePL & "', '" & QueryStringParamsPLEncrypted & "');"
                ' Every branch registers under the same key "CloseWindow", and only one branch
                ' runs per save.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script, True)
            Else
                Dim script As String = "PasswordListSaved(" & PasswordListID & ", 'True', '" & AuthenticationTypePL & "', '" & QueryStringParamsPLEncrypted & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script, True)
            End If

        Else

            ' Admin-area lists get their tree state record under node 0 instead of a selected
            ' node.
            Passwordstate.PasswordList.AddTreeViewStateRecord(PasswordListID, 0)
            Passwordstate.PasswordList.UpdateTreePath(PasswordListID)

            Dim QueryStringParamsPLEncrypted As String

            QueryStringParamsPLEncrypted = Passwordstate.Crypto.XOREncryption("9119", PasswordListID)

            ' Close the Add Password List AJAX Window and pass control parameters
            If ButtonPressed = "SaveAddAnother" Then
                ' The authentication-type argument is passed as an empty string on this path.
                Dim script As String = "PasswordListSaved(" & PasswordListID & ", 'False', '', '" & QueryStringParamsPLEncrypted & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script, True)
            Else
                Dim script As String = "PasswordListSaved(" & PasswordListID & ", 'True', '', '" & QueryStringParamsPLEncrypted & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script, True)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Lists the files in the LookupImages folder as combo items with preview images, and
    ''' preselects the one matching strImageFileName without regard to case. Items are inserted from
    ''' index 1, so the item at index 0 stays first. If nothing matches, NodeImage is hidden.
    ''' </summary>
    Protected Sub PopulateImageComboBox(ByVal strImageFileName As String)

        ' IndexOf is case-sensitive, so only all-lowercase and all-uppercase extensions pass. A
        ' file ending ".Png" is skipped.
        Dim ValidImageExtensions As New List(Of String)
        ValidImageExtensions.Add(".jpg")
        ValidImageExtensions.Add(".png")
        ValidImageExtensions.Add(".gif")
        ValidImageExtensions.Add(".JPG")
        ValidImageExtensions.Add(".PNG")
        ValidImageExtensions.Add(".GIF")

        Dim dirInfo As New DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        ' "*.*" returns every file; the extension check below does the filtering.
        Dim AllImages() As FileInfo = dirInfo.GetFiles("*.*")

        Dim i As Integer = 1
        Dim ImageFound As Boolean = False

        For Each FI As FileInfo In AllImages
            If ValidImageExtensions.IndexOf(FI.Extension) >= 0 Then

                Dim rcb As New RadComboBoxItem

                ' Text and value are lowercased, so the saved value is the lowercase file name.
                rcb.Text = FI.Name.ToLower
                rcb.Value = FI.Name.ToLower

                ' strImageFileName must not be Nothing, since ToLower is called on it.
                If strImageFileName.ToLower = FI.Name.ToLower Then
                    rcb.Selected = True
                    NodeImage.ImageUrl = "/images/LookupImages/" & FI.Name.ToLower
                    ImageFound = True
                Else
                    rcb.Selected = False
                End If

                rcb.ImageUrl = "/images/LookupImages/" & FI.Name.ToLower

                ' Items go in at 1, 2, 3 and so on in the order GetFiles returns them.
                ImageComboBox.Items.Insert(i, rcb)
                i = i + 1
            End If
        Next

        If ImageFound = False Then
            NodeImage.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' An empty value means no image. The combo widens to 307 while the preview image is hidden,
    ''' and narrows to 285 when it is shown.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged

        ' If the image webcombo dropdown list is changed, change the Image control
        If ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width = "285"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

    End Sub

    Protected Sub CopyTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyTemplate.SelectedIndexChanged

        ' Copy settings from Template
        PrivatePasswordList.Enabled = True
        ' Re-enables these checkboxes first so that switching away from a private or inheriting
        ' context starts clean. The restrictions at the end of the handler then disable them again
        ' where needed.
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        ' Resetting the list copy to 0 keeps copying from a template and copying from a list
        ' mutually exclusive.
        CopyPasswordList.SelectedValue = 0

        If CopyTemplate.SelectedValue <> "0" Then

            ' The empty first argument tells both loaders to read from the template ID instead of
            ' a list ID.
            QueryPasswordListDetails("", CopyTemplate.SelectedValue)
            ApplyPasswordListColumnSettings("", CopyTemplate.SelectedValue)
            CopyPasswordList.Enabled = False

            ' The link checkbox is enabled only when the session allows unlinking. With
            ' AutoSelectLinkTemplate set to "True" it is ticked, and DisabledControls is called.
            If Session("AllowUnlinkingTemplate") = True Then
                LinkToTemplate.Enabled = True
            Else
                LinkToTemplate.Enabled = False
            End If

            If Session("AutoSelectLinkTemplate") = "True" Then
                LinkToTemplate.Checked = True
                DisabledControls()
            End If

        Else

            ' Choosing template 0 undoes the template: it unticks the link, re-enables list copy,
            ' resets details and columns, and re-enables the controls.
            LinkToTemplate.Enabled = False
            LinkToTemplate.Checked = False
            CopyPasswordList.Enabled = True
            ResetPasswordListDetails()
            ResetColumnSettings()
            EnableControls()

        End If

        ' These restrictions run after the template values are loaded, so they override whatever
        ' the template set.
        If Request.QueryString("private") = "true" Then
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.Enabled = False
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used with Private Password Lists"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used with Private Password Lists"

            ' When private-list export is turned off in the session, the export option is cleared
            ' and locked, and only the tooltip explains why.
            If Session("ExportPrivatePasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            Else
                AllowExportImage.ToolTip = "Only you will be able to export this Password List if you select this option"
            End If

            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.Enabled = False

            ' With resets disabled for private lists, the reset controls are forced to 00:00 with
            ' 90 days and locked, and a notice is shown.
            If Session("APR_Private_Enabled") = False Then
                PasswordResetEnabled.Checked = False
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Checked = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.SelectedValue = "00"
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.SelectedValue = "00"
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Text = "90"
                AddDaysToExpiryDate.Enabled = False
                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled Password Resets for Private Password Lists.<br><br>"
                APR_Label.Visible = True
            End If

        End If

        ' Inheriting lists cannot use time-based access or handshake approval, whatever the
        ' template or list copy set.
        If Session("InheritingPermissions") = True Then
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the template handler for copying from an existing list. Choosing a list resets
    ''' CopyTemplate to 0 and locks it. Choosing 0 resets details and columns but does not call
    ''' EnableControls.
    ''' </summary>
    Protected Sub CopyPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPasswordList.SelectedIndexChanged

        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        CopyTemplate.SelectedValue = 0

        If CopyPasswordList.SelectedValue <> "0" Then

            ' The empty second argument makes both loaders read from the chosen list ID instead of
            ' a template.
            QueryPasswordListDetails(CopyPasswordList.SelectedValue, "")
            ApplyPasswordListColumnSettings(CopyPasswordList.SelectedValue, "")
            CopyTemplate.Enabled = False

        Else

            CopyTemplate.Enabled = True
            ResetPasswordListDetails()
            ResetColumnSettings()

        End If

        ' Looks a little convoluted with an extra ELSE, but need it this way, as the above If/Else code, will enable/disable list fields.
        If Request.QueryString("private") = "true" Then

            ' Private lists cannot copy permissions from another list, so the combo is locked at
            ' 0.
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0

            ' Can't time base access to Private Password Lists
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used with Private Password Lists"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used with Private Password Lists"

        Else

            CopyPermissionsPasswordList.Enabled = True

        End If

        ' A second private-only block that applies the export and password-reset restrictions
        ' after the loaders have run.
        If Request.QueryString("private") = "true" Then

            If Session("ExportPrivatePasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            Else
                AllowExportImage.ToolTip = "Only you will be able to export this Password List if you select this option"
            End If

            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.Enabled = False

            If Session("APR_Private_Enabled") = False Then
                PasswordResetEnabled.Checked = False
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Checked = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.SelectedValue = "00"
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.SelectedValue = "00"
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Text = "90"
                AddDaysToExpiryDate.Enabled = False
                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled Password Resets for Private Password Lists.<br><br>"
                APR_Label.Visible = True
            End If

        End If

        ' Applied last, so the inheriting-permissions restriction overrides both the copied values
        ' and the private-list block.
        If Session("InheritingPermissions") = True Then
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
        End If

    End Sub

End Class
