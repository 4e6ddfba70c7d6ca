Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/addpasswordlist.aspx"
        If Not __initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/addpasswordlist.aspx"
            dependencies(1) = "~/passwords/shared/addpasswordlist.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim __ctrl As Global.System.Web.UI.WebControls.Literal = New Global.System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & "            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "            setTimeout(function () {" & vbCrLf & "                document.getElementById('")
        __w.Write(PasswordList.ClientID)
        __w.Write("').focus();" & vbCrLf & "            }, 500);" & vbCrLf & vbCrLf & "            var NavigatedFrom = '")
        __w.Write(Server.HtmlEncode(Request.QueryString("NavFrom")))
        __w.Write("';" & vbCrLf & vbCrLf & "            //If the user has clicked on 'Save & Add Another' then we need to refresh the Navigation Tree to show the newly created Password List" & vbCrLf & "            if (NavigatedFrom != 'AdminArea')" & vbCrLf & "                document.getElementById('")
        __w.Write(HiddenSelectedTreeNode.ClientID)
        __w.Write("').value = window.parent.getSelectedTreeNode();" & vbCrLf & "          }" & vbCrLf & "             " & vbCrLf & "        function PasswordListSaved(PasswordListID, Redirect, AuthType, SortSeed) {" & vbCrLf & vbCrLf & "            var NavigatedFrom = '")
        __w.Write(Server.HtmlEncode(Request.QueryString("NavFrom")))
        __w.Write("';" & vbCrLf & "            var Private = '")
        __w.Write(Server.HtmlEncode(Request.QueryString("private")))
        Me.WriteUTF8ResourceString(__w, 0, 633, True)
        __w.Write(Server.HtmlEncode(Request.QueryString("NodeID")))
        Me.WriteUTF8ResourceString(__w, 633, 433, True)
        __w.Write(Session("PasswordListID"))
        Me.WriteUTF8ResourceString(__w, 1066, 1436, True)
        __w.Write(Server.HtmlEncode(Request.QueryString("NavFrom")))
        Me.WriteUTF8ResourceString(__w, 2502, 478, True)
        __w.Write(AuthenticationType.ClientID)
        Me.WriteUTF8ResourceString(__w, 2980, 347, True)
        __w.Write(AuthenticationPerSession.ClientID)
        Me.WriteUTF8ResourceString(__w, 3327, 472, True)
        __w.Write(AuthenticationPerSession.ClientID)
        Me.WriteUTF8ResourceString(__w, 3799, 719, True)
        __w.Write(PreventPasswordReuseCheckBox.ClientID)
        __w.Write("').checked;" & vbCrLf & vbCrLf & "        if (value == true)" & vbCrLf & "            document.getElementById('")
        __w.Write(PreventPasswordReuse.ClientID)
        __w.Write("').disabled = false;" & vbCrLf & "        else" & vbCrLf & "            document.getElementById('")
        __w.Write(PreventPasswordReuse.ClientID)
        __w.Write("').disabled = true;" & vbCrLf & "        " & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ResetExpiryDateClicked() {" & vbCrLf & "        value = document.getElementById('")
        __w.Write(ExpiryDateResetOption.ClientID)
        __w.Write("').checked;" & vbCrLf & vbCrLf & "        if (value == true) {" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').disabled = false;" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').value = '90';" & vbCrLf & "        }" & vbCrLf & "        else {" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').disabled = true;" & vbCrLf & "            document.getElementById('")
        __w.Write(ResetExpiryDate.ClientID)
        __w.Write("').value = '0';" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function SetExpiryDateClicked() {" & vbCrLf & "        value = document.getElementById('")
        __w.Write(SetExpiryDateOption.ClientID)
        __w.Write("').checked;" & vbCrLf & vbCrLf & "        if (value == true) {" & vbCrLf & "            document.getElementById('")
        __w.Write(SetExpiryDate.ClientID)
        __w.Write("').disabled = false;" & vbCrLf & "            document.getElementById('")
        __w.Write(SetExpiryDate.ClientID)
        __w.Write("').value = '90';" & vbCrLf & "        }" & vbCrLf & "        else {" & vbCrLf & "            document.getElementById('")
        __w.Write(SetExpiryDate.ClientID)
        __w.Write("').disabled = true;" & vbCrLf & "            document.getElementById('")
        __w.Write(SetExpiryDate.ClientID)
        __w.Write("').value = '0';" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function PreviewPasswordStrengthPolicy() {" & vbCrLf & "        var combo = $find(""")
        __w.Write(PasswordStrengthComboBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 4518, 294, True)
        __w.Write(PasswordGeneratorComboBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 4812, 285, True)
        __w.Write(Session("PassiveNode"))
        Me.WriteUTF8ResourceString(__w, 5097, 25742, True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim literal As Global.System.Web.UI.WebControls.Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(link)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8136.min.js""></script>" & vbCrLf & "    "))
        title = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(title)
        literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(literal)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30839, 452, True))
        codeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(codeBlock)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "NodeImagePanel"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(updatedControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ImageComboBox"
        Me.__BuildControl__control6(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(updatedControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SyncPasswordsWith"
        Me.__BuildControl__control9(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim imageSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(imageSetting)
        Dim syncSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
        __ctrl.Add(syncSetting)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDefaultPermissions() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.DefaultPermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPermissions"
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(204, 0, 51)
        __ctrl.Text = "'Administrator'"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNormalPermissiondDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.NormalPermissiondDiv = __ctrl
        __ctrl.ID = "NormalPermissiondDiv"
        Dim permissionsLabel As Global.System.Web.UI.WebControls.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <strong>Note:</strong> You will receive "))
        permissionsLabel = Me.__BuildControlDefaultPermissions()
        __parser.AddParsedSubObject(permissionsLabel)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" permissions to the Password List once it is created (unless you're copying permissions from another Password List).<br /><br />" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage16() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image16"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserAccountPolicyLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UserAccountPolicyLabel = __ctrl
        __ctrl.ID = "UserAccountPolicyLabel"
        __ctrl.Visible = False
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        infoImage = Me.__BuildControlImage16()
        __parser.AddParsedSubObject(infoImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                &nbsp;Please note: A setting on your Preferences screen, or a User Account Policy applied to your account, has configured various settings for new Password Lists." & vbCrLf & "                <br /><br />" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage15() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image15 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image15"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPropPermissionsDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PropPermissionsDiv1 = __ctrl
        __ctrl.ID = "PropPermissionsDiv1"
        __ctrl.Visible = False
        Dim infoImage As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage15()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(infoImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;This Password List will inherit permissions from its upper-level Folder when you click the 'Save' button.<br /><br />"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password List Details"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Customize Fields"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Guide"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "API Key & Settings"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim detailsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control12()
        __ctrl.Add(detailsTab)
        Dim fieldsTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control13()
        __ctrl.Add(fieldsTab)
        Dim guideTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control14()
        __ctrl.Add(guideTab)
        Dim apiKeyTab As Global.Telerik.Web.UI.RadTab = Me.__BuildControl__control15()
        __ctrl.Add(apiKeyTab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1080.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        Me.__BuildControl__control11(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/comment.png"
        __ctrl.ToolTip = "Specify general details about the Password List here, then appropriate fields/settings in the 'Customize Fields' and 'Guide' tabs."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label12"
        __ctrl.Text = "Site Location"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSitesImage() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton = New Global.System.Web.UI.WebControls.ImageButton()
        Me.SitesImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SitesImage"
        __ctrl.ImageUrl = "~/images/black-building-16.png"
        __ctrl.CausesValidation = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3px;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSiteLocation() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.SiteLocation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteLocation"
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label1"
        __ctrl.Text = "Password List"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordList() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordList = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordList"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(302.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 200
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label3"
        __ctrl.Text = "Description"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.Description = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Description"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(302.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 255
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = "Image"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNodeImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.NodeImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NodeImage"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "- Select Image -"
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim selectItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control17()
        __ctrl.Add(selectItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImageComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.ImageComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ImageComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(307.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control16(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHintButton() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.HintButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HintButton"
        __ctrl.ImageUrl = "~/images/viewguide.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "You can add more images to this dropdown list by asking a Security Administrator of Passwordstate as they have the access to do this. When preparing images for them ensure they are no larger than 20x20 pixels, and the must be in either png, gif or jpg format."
        Return __ctrl
    End Function
End Class
End Namespace
