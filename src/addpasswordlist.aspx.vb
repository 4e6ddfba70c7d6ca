Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Page_Load does all of its setup only on the first GET, and postbacks skip it entirely.
    ''' Control states set here therefore carry over through view state. The method is a chain of
    ''' gates: each Response.Redirect ends the request by aborting the page, so any setting after a
    ''' redirect applies only when the earlier checks passed.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            ' The session status is checked against the current path before any of the session
            ' values below are read.
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The shared CSS block is written into the head literal, with a newline first so it
            ' starts on its own line in the markup.
            litHead.Text = System.Environment.NewLine & Passwordstate.Common.ReturnCSSStyling
            ' When the page is opened from the admin area, the folder test is skipped. Otherwise
            ' the host node must be a folder unless nested password lists are allowed. A NodeID in
            ' the query string takes precedence over the session PasswordListID, and PLHostID
            ' below follows the same precedence.
            If Request.QueryString("NavFrom") <> "AdminArea" Then
                If Request.QueryString("NodeID") <> "" Then
                    If Session("NestedPasswordLists") = False Then
                        If Passwordstate.PasswordList.CheckIfFolder(Request.QueryString("NodeID")) = False Then
                            Response.Redirect("/help/nonfolder.aspx")
                        End If
                    End If
                Else
                    ' This is the same folder test, made against the session PasswordListID
                    ' because no NodeID was supplied.
                    If Session("NestedPasswordLists") = False Then
                        If Passwordstate.PasswordList.CheckIfFolder(Session("PasswordListID")) = False Then
                            Response.Redirect("/help/nonfolder.aspx")
                        End If
                    End If
                End If
            End If
            ' PLHostID is the node the new list goes under. The value "0" marks the top level, and
            ' several later branches key off it.
            Dim PLHostID As String = ""
            If Request.QueryString("NodeID") <> "" Then
                PLHostID = Request.QueryString("NodeID")
            Else
                PLHostID = Session("PasswordListID")
            End If
            ' At the top level, per-user session flags decide whether lists can be created there
            ' at all. Any private value other than "false", including a missing one, is treated as
            ' a private list in this check.
            If PLHostID = "0" Then
                If Request.QueryString("private") = "false" Then
                    If Session("CreateSharedPasswordListsPasswordsHome") = "False" Then
                        Response.Redirect("/help/preventaddsharedpasswordlisthome.aspx")
                    End If
                Else
                    If Session("CreatePrivatePasswordListsPasswordsHome") = "False" Then
                        Response.Redirect("/help/preventaddprivatepasswordlisthome.aspx")
                    End If
                End If
            End If
            ' The drop-downs and column defaults are filled before anything selects values in
            ' them. The policy defaults further down assign SelectedValue on these controls, so
            ' this order matters.
            QueryPasswordStrengthPolicies()
            QueryPasswordGenerators()
            PopulateImageComboBox("")                     ' Populate List of Images
            ResetColumnSettings()
            Dim Permission As String = ""

            ' The one-letter permission code is mapped to display text. Any other code leaves
            ' Permission empty, so a shared list would then show a blank default permission.
            Select Case Session("NewPasswordListPermissions")
                Case "V"
                    Permission = "View"
                Case "M"
                    Permission = "Modify"
                Case "A"
                    Permission = "Administrator"
            End Select
            '---------------Populate Copy PL Template drop down lists----------------------------------------------------
            Populate_PasswordList_Combos()
            ' The settings and permissions template combos must be filled before the user account
            ' policy below preselects items in them.
            Populate_PasswordListTemplates_Combo()
            ' The authentication state starts clean: the password box is hidden, any copied
            ' authentication password in session is cleared, and per-session authentication is
            ' off.
            AuthPassword.Style("Display") = "none"
            Session("CopiedAuthenticationPassword") = ""
            AuthenticationPerSession.Enabled = False
            AuthenticationPerSession.Checked = False
            ' Both expiry date options start disabled on first load.
            SetExpiryDate.Enabled = False
            ResetExpiryDate.Enabled = False
            ' When AD actions are not allowed for the user, the option is unticked and greyed out
            ' with an explanatory tooltip.
            If Session("AllowADActions") = False Then
                ShowActiveDirectoryActions.Enabled = False        ' Disable Pwd Resets in Password Lists if not allowed to
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
            Else
                ShowActiveDirectoryActions.Enabled = True
            End If
            ' Only the authentication option that matches the session's login mode is left
            ' visible.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
            Else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
            End If
            ' From the admin area the list is always shared and is placed at the top level. The
            ' hidden field and the session PasswordListID are both set to "0". The local PLHostID
            ' was already taken from the earlier values and is not updated by this.
            If Request.QueryString("NavFrom") = "AdminArea" Then
                PrivatePasswordList.Checked = False
                DefaultPermissions.Text = Permission
                HiddenSelectedTreeNode.Text = "0"
                Session("PasswordListID") = "0"
            Else
                ' A private list is forced ticked and locked. Time-based access, handshake
                ' approval and permission copying do not apply to it, and the owner gets
                ' Administrator.
                If Request.QueryString("private") = "true" Then
                    ' Export for private lists follows the session flag. When the flag is off,
                    ' export is unticked and locked, and the tooltip is changed to explain why.
                    If Session("ExportPrivatePasswordLists") = False Then
                        AllowExport.Checked = False
                        AllowExport.Enabled = False
                        AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                    Else
                        AllowExportImage.ToolTip = "Only you will be able to export this Password List if you select this option"
                    End If
                    PrivatePasswordList.Checked = True
                    PrivatePasswordList.Enabled = False
                    TimeBasedAccessRequired.Checked = False
                    TimeBasedAccessRequired.Enabled = False
                    HandshakeApprovalRequired.Checked = False
                    HandshakeApprovalRequired.Enabled = False
                    CopyPermissionsTemplate.Enabled = False
                    CopyPermissionsPasswordList.Enabled = False
                    DefaultPermissions.Text = "Administrator"
                Else
                    PrivatePasswordList.Checked = False
                    PrivatePasswordList.Enabled = False
                    DefaultPermissions.Text = Permission
                End If
            End If
            '------------------------------------------------Disable Export options if not allowed--------------------------------------------------
            If Request.QueryString("private") = "false" AndAlso Session("ExportSharedPasswordLists") = False Then
                AllowExport.Checked = False
                AllowExport.Enabled = False
                AllowExport.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
            End If
            '------------------Apply certain settings if specified in User Account Policy, and calculate whether to disable controls or not-------------------------------
            Dim PolicyArray() As String = HttpContext.Current.Session("UserAccountPolicyValues").ToString.Split(New Char() {"¿"c})
            Dim DefaultTemplateValue As String = PolicyArray(24)
            Dim DefaultPLPermissionsValue As String = PolicyArray(25)
            Dim LinkToTemplateValue As String = PolicyArray(26)

            Dim DefaultPrivatePLTemplateValue As String = PolicyArray(27)
            Dim LinkPrivateToTemplateValue As String = PolicyArray(28)

            ' These flags record which defaults came from the policy itself. Only policy-supplied
            ' defaults lock the related controls; values already in session from elsewhere leave
            ' them editable.
            Dim DisableCopyTemplate As Boolean = False
            Dim DisableCopyPermissions As Boolean = False
            Dim DisableLinkToTemplate As Boolean = False

            Dim DisableCopyPrivatePasswordListTemplate As Boolean = False
            Dim DisableLinkToPrivateTemplate As Boolean = False

            ' A non-empty policy value overwrites the matching session default. An empty value
            ' leaves whatever the session already held.
            If DefaultTemplateValue <> "" Then
                Session("DefaultPasswordListTemplate") = DefaultTemplateValue
                DisableCopyTemplate = True
            End If

            If DefaultPLPermissionsValue <> "" Then
                Session("DefaultPasswordListTemplatePermissions") = DefaultPLPermissionsValue
                DisableCopyPermissions = True
            End If

            If LinkToTemplateValue <> "" Then
                Session("LinkToTemplate") = LinkToTemplateValue
                DisableLinkToTemplate = True
            End If

            If DefaultPrivatePLTemplateValue <> "" Then
                Session("DefaultPrivatePasswordListTemplate") = DefaultPrivatePLTemplateValue
                DisableCopyPrivatePasswordListTemplate = True
            End If

            If LinkPrivateToTemplateValue <> "" Then
                Session("LinkPrivateToTemplate") = LinkPrivateToTemplateValue
                DisableLinkToPrivateTemplate = True
            End If
            ' Shared branch: any private value other than "true".
            If Request.QueryString("private") <> "true" Then
                SharedPrivateLabel.Text = "This will be a Shared Password List"
                ' A value of "0" or empty means there is no default template. Otherwise the
                ' template is preselected, and its settings and then its column settings are
                ' loaded into the form.
                If Session("DefaultPasswordListTemplate") = "0" Or Session("DefaultPasswordListTemplate") = "" Then
                    CopyTemplate.Enabled = True
                    CopyPasswordList.Enabled = True
                Else
                    UserAccountPolicyLabel.Visible = True
                    CopyTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
                    QueryPasswordListDetails("", Session("DefaultPasswordListTemplate"))
                    ApplyPasswordListColumnSettings("", Session("DefaultPasswordListTemplate"))
                    ' The combos are locked only when the default came from the policy. A default
                    ' taken from session alone stays changeable.
                    If DisableCopyTemplate = True Then
                        CopyTemplate.Enabled = False
                        CopyPasswordList.Enabled = False
                    Else
                        CopyTemplate.Enabled = True
                        CopyPasswordList.Enabled = True
                    End If
                End If
                ' The permissions template follows the same pattern, except that nothing is loaded
                ' into the form here.
                If Session("DefaultPasswordListTemplatePermissions") = "0" Or Session("DefaultPasswordListTemplatePermissions") = "" Then
                    CopyPermissionsTemplate.Enabled = True
                Else
                    UserAccountPolicyLabel.Visible = True
                    CopyPermissionsTemplate.SelectedValue = Session("DefaultPasswordListTemplatePermissions")
                    If DisableCopyPermissions = True Then
                        CopyPermissionsTemplate.Enabled = False
                        CopyPermissionsPasswordList.Enabled = False
                    Else
                        CopyPermissionsTemplate.Enabled = True
                        CopyPermissionsPasswordList.Enabled = True
                    End If
                End If
                ' LinkToTemplate works in three states. Empty means link automatically when a
                ' template is selected and AutoSelectLinkTemplate is "True". "False" leaves the
                ' box untouched. Any other value is converted to Boolean on assignment, so "True"
                ' ticks it, while a non-Boolean string would throw.
                If Session("LinkToTemplate") = "" Then
                    If CopyTemplate.SelectedValue <> "0" AndAlso Session("AutoSelectLinkTemplate") = "True" Then
                        LinkToTemplate.Checked = True
                        ' DisabledControls runs whenever the list ends up linked to its template.
                        DisabledControls()
                    End If
                ElseIf Session("LinkToTemplate") = "False" Then
                    'do nothing
                Else
                    LinkToTemplate.Checked = Session("LinkToTemplate")
                    If DisableLinkToTemplate = True Then
                        LinkToTemplate.Enabled = False
                    Else
                        LinkToTemplate.Enabled = True
                    End If
                    If LinkToTemplate.Checked = True Then
                        DisabledControls()
                    End If
                End If
            Else
                ' Private branch: the tooltips explain why time-based access and handshake
                ' approval are off, and permission copying stays disabled.
                TimeBasedImage.ToolTip = "Time Based Access to this Password List is not applicable as it's a Private Password List"
                HandshakeImage.ToolTip = "Handshake Approval to this Password List is not applicable as it's a Private Password List"
                SharedPrivateLabel.Text = "This will be a Private Password List"
                CopyPermissionsTemplate.Enabled = False
                CopyPermissionsPasswordList.Enabled = False
                ' Only an empty value counts as having no private default here. Unlike the shared
                ' branch, "0" is not tested.
                If Session("DefaultPrivatePasswordListTemplate") = "" Then
                    CopyTemplate.Enabled = True
                    CopyPasswordList.Enabled = True
                Else
                    UserAccountPolicyLabel.Visible = True
                    CopyTemplate.SelectedValue = Session("DefaultPrivatePasswordListTemplate")
                    QueryPasswordListDetails("", Session("DefaultPrivatePasswordListTemplate"))
                    ApplyPasswordListColumnSettings("", Session("DefaultPrivatePasswordListTemplate"))
                    If DisableCopyPrivatePasswordListTemplate = True Then
                        CopyTemplate.Enabled = False
                        CopyPasswordList.Enabled = False
                    Else
                        CopyTemplate.Enabled = True
                        CopyPasswordList.Enabled = True
                    End If
                End If
                ' An empty private link setting also explicitly enables the link checkbox before
                ' the auto-link test.
                If Session("LinkPrivateToTemplate") = "" Then
                    LinkToTemplate.Enabled = True
                    If CopyTemplate.SelectedValue <> "0" AndAlso Session("AutoSelectLinkTemplate") = "True" Then
                        LinkToTemplate.Checked = True
                        DisabledControls()
                    End If
                ElseIf Session("LinkPrivateToTemplate") = "False" Then
                    'do nothing
                Else
                    LinkToTemplate.Checked = Session("LinkPrivateToTemplate")
                    If DisableLinkToPrivateTemplate = True Then
                        LinkToTemplate.Enabled = False
                    Else
                        LinkToTemplate.Enabled = True
                    End If
                    If LinkToTemplate.Checked = True Then
                        DisabledControls()
                    End If
                End If
            End If
            ' AD actions are always switched off for private lists.
            If PrivatePasswordList.Checked = True Then
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.Enabled = False
            End If
            '-----------------------Hide Password Reset Options if disabled in System Settings----------------------------
            If PrivatePasswordList.Checked = True And Session("APR_Private_Enabled") = False Then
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
            ' This is the same reset lockout for shared lists, driven by the shared system
            ' setting.
            If PrivatePasswordList.Checked = False And Session("APR_Shared_Enabled") = False Then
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
                APR_Label.Text = "Your Security Administrator(s) have disabled Password Resets for Shared Password Lists.<br><br>"
                APR_Label.Visible = True
            End If
            ' The per-user feature permission can disable resets even when the system setting
            ' allows them.
            If Passwordstate.FeaturePermission.QueryFeaturesAccess("Enable Password Reset Option", Session("UserID")) = False Then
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
                APR_Label.Text = "Your Security Administrator(s) have disabled Password Resets for your account.<br><br>"
                APR_Label.Visible = True
            End If
            ' Without the API feature permission, every API option and the key generator are
            ' disabled, and each gets the same tooltip.
            If Passwordstate.FeaturePermission.QueryFeaturesAccess("API Permissions", Session("UserID")) = False Then   ' Check Feature Permissions assigned to user account
                APIKey.Enabled = False
                API_RetrievePasswords.Enabled = False
                API_UpdatePasswords.Enabled = False
                API_AddPasswords.Enabled = False
                API_RetrieveHistory.Enabled = False
                API_ReturnBlankPasswords.Enabled = False
                API_ReturnBlankPasswordsGenericFields.Enabled = False
                APIKey.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                GenerateNewKeyButton.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_RetrievePasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_UpdatePasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_AddPasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_RetrieveHistory.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_ReturnBlankPasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_ReturnBlankPasswordsGenericFields.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                GenerateNewKeyButton.Enabled = False
                ' Clearing OnClientClick removes the client-side handler, and the CSS class gives
                ' the button its disabled look.
                GenerateNewKeyButton.OnClientClick = Nothing
                GenerateNewKeyButton.CssClass = "stLink2_Disabled"
            End If

            ' This runs after the policy handling and overrides its Enabled settings. A selected
            ' template other than "0" locks the combos unless the matching override setting is
            ' "True". For example, a policy template of "5" with the override off leaves both
            ' settings combos disabled.
            If PrivatePasswordList.Checked = False Then
                If CopyTemplate.SelectedValue <> "0" Then
                    If Session("OverrideNewSharedPasswordListSettings") = "True" Then
                        CopyTemplate.Enabled = True
                        CopyPasswordList.Enabled = True
                    Else
                        CopyTemplate.Enabled = False
                        CopyPasswordList.Enabled = False
                    End If
                End If
                ' The same override rule applies to the permissions template, for shared lists
                ' only.
                If CopyPermissionsTemplate.SelectedValue <> "0" Then
                    If Session("OverrideNewSharedPasswordListSettings") = "True" Then
                        CopyPermissionsTemplate.Enabled = True
                        CopyPermissionsPasswordList.Enabled = True
                    Else
                        CopyPermissionsTemplate.Enabled = False
                        CopyPermissionsPasswordList.Enabled = False
                    End If
                End If
            Else
                If CopyTemplate.SelectedValue <> "0" Then
                    If Session("OverrideNewPrivatePasswordListSettings") = "True" Then
                        CopyTemplate.Enabled = True
                        CopyPasswordList.Enabled = True
                    Else
                        CopyTemplate.Enabled = False
                        CopyPasswordList.Enabled = False
                    End If
                End If
            End If

            ' When the policy supplies the template, the "copy from template" placeholder item is
            ' hidden as well. This means the user cannot switch back to having no template.
            If DisableCopyTemplate = True And Request.QueryString("private") = "false" Then
                CopyTemplate.FindItemByText("- Copy Settings From Template -").Visible = False
                CopyPasswordList.Enabled = False
            End If

            If DisableCopyPermissions = True And Request.QueryString("private") = "false" Then
                CopyPermissionsTemplate.FindItemByText("- Copy Permissions from Template -").Visible = False
                CopyPermissionsPasswordList.Enabled = False
            End If

            ' This is the private counterpart of the settings-template lockout above, keyed on
            ' private being exactly "true".
            If DisableCopyPrivatePasswordListTemplate = True And Request.QueryString("private") = "true" Then
                CopyTemplate.FindItemByText("- Copy Settings From Template -").Visible = False
                CopyPasswordList.Enabled = False
            End If

            ' AllowUnlinkingTemplate has the final say on whether the link checkbox can be
            ' changed, overriding every earlier Enabled setting.
            If Session("AllowUnlinkingTemplate") = True Then
                LinkToTemplate.Enabled = True
            Else
                LinkToTemplate.Enabled = False
            End If

            '------------------------Set Inherited Permissions Session variable-----------------------------
            Session("InheritingPermissions") = False
            ' InheritingPermissions is reset to False just before this, so a value from an earlier
            ' page does not persist. The admin area leaves it False.
            If Request.QueryString("NavFrom") = "AdminArea" Then
                'do nothing - from Administrator
            Else
                ' For shared lists, the parent folder's propagation settings are read. Each row
                ' overwrites the session values, so the last row wins.
                If Request.QueryString("private") = "false" Then
                    Dim dtF As DataTable
                    If Request.QueryString("NodeID") <> "" Then
                        dtF = Passwordstate.PasswordList.QueryParentFolderPropagatingPermissions(Request.QueryString("NodeID"), True)
                    Else
                        dtF = Passwordstate.PasswordList.QueryParentFolderPropagatingPermissions(Session("PasswordListID"), True)
                    End If
                    ' The empty Then branch means that when no rows come back, the list does not
                    ' inherit and no session value changes.
                    If dtF.Rows.Count = 0 Then
                    Else
                        For Each r As DataRow In dtF.Rows
                            Session("InheritingPermissions") = r("PropagatePermissions")
                            Session("ParentHostID") = r("PasswordListID")
                            ' An inheriting list cannot set its own permissions. Permission
                            ' copying is cleared, the permission panels are swapped, and
                            ' time-based and handshake access are turned off.
                            If Session("InheritingPermissions") = True Then
                                CopyPermissionsTemplate.SelectedValue = ""
                                CopyPermissionsTemplate.Enabled = False
                                CopyPermissionsPasswordList.SelectedValue = ""
                                CopyPermissionsPasswordList.Enabled = False
                                NormalPermissiondDiv.Visible = False
                                PropPermissionsDiv1.Visible = True
                                PropPermissionsDiv2.Visible = True
                                TimeBasedAccessRequired.Checked = False
                                TimeBasedAccessRequired.Enabled = False
                                TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from an upper level Folder"
                                HandshakeApprovalRequired.Checked = False
                                HandshakeApprovalRequired.Enabled = False
                                HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
                            End If
                        Next r
                    End If
                    ' The table is disposed whether or not any rows were returned.
                    dtF.Dispose()
                Else
                    ' This branch covers any private value other than "false". A private list
                    ' cannot be created under a folder that propagates permissions, so that case
                    ' redirects away.
                    Dim dtF As DataTable
                    If Request.QueryString("NodeID") <> "" Then
                        dtF = Passwordstate.PasswordList.QueryParentFolderPropagatingPermissions(Request.QueryString("NodeID"), True)
                    Else
                        dtF = Passwordstate.PasswordList.QueryParentFolderPropagatingPermissions(Session("PasswordListID"), True)
                    End If
                    If dtF.Rows.Count = 0 Then
                    Else
                        For Each r As DataRow In dtF.Rows
                            Session("InheritingPermissions") = r("PropagatePermissions")
                            Session("ParentHostID") = r("PasswordListID")
                            If Session("InheritingPermissions") = True Then
                                Response.Redirect("/help/preventaddprivatelist.aspx")
                            End If
                        Next r
                    End If
                    dtF.Dispose()
                End If
                ' Below the top level, the user needs rights on the host node, taken from NodeID
                ' or else the session list ID.
                If PLHostID <> "0" Then
                    If Request.QueryString("NodeID") <> "" Then
                        If Passwordstate.PasswordList.CheckPasswordListRights(Request.QueryString("NodeID")) = False Then
                            Response.Redirect("/help/preventaddpasswordlist.aspx")
                        End If
                    Else
                        If Passwordstate.PasswordList.CheckPasswordListRights(Session("PasswordListID")) = False Then
                            Response.Redirect("/help/preventaddpasswordlist.aspx")
                        End If
                    End If
                End If
            End If

            ' AD actions always start disabled at this point, regardless of earlier settings. The
            ' tooltip ties the option to Enable Password Resets.
            ShowActiveDirectoryActions.Enabled = False
            ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."

            ' The site comes from the parent folder. The top level always uses site "0", shown as
            ' Internal.
            If PLHostID <> "0" Then
                If Request.QueryString("NodeID") <> "" Then
                    Session("ParentSiteID") = Passwordstate.PasswordList.QueryParentFolderSiteID(Request.QueryString("NodeID"), True)
                Else
                    Session("ParentSiteID") = Passwordstate.PasswordList.QueryParentFolderSiteID(Session("PasswordListID"), True)
                End If
            Else
                SiteLocation.Text = "Internal"
                Session("ParentSiteID") = "0"
            End If

            ' A parent site of "0" shows Internal. Any other site ID loads the site choices
            ' through QuerySites.
            If Session("ParentSiteID") = "0" Then
                SiteLocation.Text = "Internal"
                Session("ParentSiteID") = "0"
            Else
                QuerySites()
            End If

            ' The user's permission on the host folder is read, and the last row wins. Guest
            ' access always redirects. View and Modify redirect depending on the parent access
            ' setting checked below.
            If PLHostID <> "0" Then
                'query if the logged in user is a guest of the Folders permissions---------------------------------------------------
                Dim dt3 As DataTable
                Dim foldercheck As String = ""
                If Request.QueryString("NodeID") <> "" Then
                    dt3 = Passwordstate.PasswordList.CheckPasswordListFolderPermission(Request.QueryString("NodeID"))
                Else
                    dt3 = Passwordstate.PasswordList.CheckPasswordListFolderPermission(Session("PasswordListID"))
                End If
                If dt3.Rows.Count = 0 Then
                    'not a guest at this level
                Else
                    For Each r As DataRow In dt3.Rows
                        foldercheck = r("Permissions")
                    Next r
                End If
                dt3.Dispose()
                Dim applytext As String = ""
                If foldercheck = "G" Then
                    applytext = "Guest"
                    Response.Redirect("/error/parentfolderpermissions.aspx?Permissions=" & applytext & "")
                End If
                ' CreatePLParentAccess is an "add:manage" pair, so it needs at least one colon.
                ' For example, "True:False" lets a View-level user add but blocks a Modify-level
                ' user.
                Dim CreatePLParentAccess As Object = Session("CreatePLParentAccess")
                Dim PLParentAccessArray As String() = CreatePLParentAccess.Split(New Char() {":"c})
                Dim PLParentAccessAdd As String = PLParentAccessArray(0)
                Dim PLParentAccessManage As String = PLParentAccessArray(1)
                If foldercheck = "V" And PLParentAccessAdd = "False" Then
                    applytext = "View"
                    Response.Redirect("/error/parentfolderpermissions.aspx?Permissions=" & applytext & "")
                End If
                If foldercheck = "M" And PLParentAccessManage = "False" Then
                    applytext = "Modify"
                    Response.Redirect("/error/parentfolderpermissions.aspx?Permissions=" & applytext & "")
                End If
            End If

            ' On a passive node, saving and key generation are disabled along with their client
            ' handlers, so nothing can be written from this page.
            If Session("PassiveNode") = True Then
                'passive node
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                SaveAddButton.Enabled = False
                SaveAddButton.OnClientClick = Nothing
                SaveAddButton.CssClass = "stLink2_Disabled"
                GenerateNewKeyButton.Enabled = False
                GenerateNewKeyButton.OnClientClick = Nothing
                GenerateNewKeyButton.CssClass = "stLink2_Disabled"
            End If

        End If
    End Sub


End Class
