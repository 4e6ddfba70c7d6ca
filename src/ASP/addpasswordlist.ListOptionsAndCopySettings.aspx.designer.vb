Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthPassword() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AuthPassword = ctrl
        Me.AuthPassword.ID = "AuthPassword"
        Me.AuthPassword.Attributes("style") = "display: block;"
        Dim ctrl1 As Global.System.Web.UI.IParserAccessor
        ctrl1 = CType(Me.AuthPassword, Global.System.Web.UI.IParserAccessor)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
        Dim ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ctrl2 = Me.__BuildControlPassword()
        ctrl1.AddParsedSubObject(ctrl2)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                             <br /><br />" & vbCrLf & "                                                        "))
        __BuildControlAuthPassword = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Dim ctrl1 As Global.System.Web.UI.IParserAccessor
        ctrl1 = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBox
        ctrl2 = Me.__BuildControlAuthenticationType()
        ctrl1.AddParsedSubObject(ctrl2)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim ctrl3 As Global.System.Web.UI.WebControls.Image
        ctrl3 = Me.__BuildControlImage9()
        ctrl1.AddParsedSubObject(ctrl3)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Dim ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl4 = Me.__BuildControlAuthPassword()
        ctrl1.AddParsedSubObject(ctrl4)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        __BuildControlRadAjaxPanel1 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage13() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image13"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ToolTip = "Please choose which options you would like applied to the Password List."
        __BuildControlImage13 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSharedPrivateImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.SharedPrivateImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SharedPrivateImage"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        ctrl.Attributes("CausesValidation") = "false"
        ctrl.Attributes("style") = "margin-top: -2px; padding-right: 1px;"
        __BuildControlSharedPrivateImage = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSharedPrivateLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.SharedPrivateLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SharedPrivateLabel"
        ctrl.Attributes("style") = "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;"
        __BuildControlSharedPrivateLabel = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMarkAsPrivateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MarkAsPrivateDiv = ctrl
        Me.MarkAsPrivateDiv.ID = "MarkAsPrivateDiv"
        Me.MarkAsPrivateDiv.Attributes("style") = "padding-bottom: 5px; padding-top: 5px;"
        Dim ctrl1 As Global.System.Web.UI.IParserAccessor
        ctrl1 = CType(Me.MarkAsPrivateDiv, Global.System.Web.UI.IParserAccessor)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Dim ctrl2 As Global.System.Web.UI.WebControls.Image
        ctrl2 = Me.__BuildControlSharedPrivateImage()
        ctrl1.AddParsedSubObject(ctrl2)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Dim ctrl3 As Global.System.Web.UI.WebControls.Label
        ctrl3 = Me.__BuildControlSharedPrivateLabel()
        ctrl1.AddParsedSubObject(ctrl3)
        ctrl1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __BuildControlMarkAsPrivateDiv = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PasswordResetEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetEnabled"
        ctrl.AutoPostBack = True
        __BuildControlPasswordResetEnabled = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "Selecting this option will allow the use of Password Reset Scripts for rese" & _
            "tting passwords on remote systems"
        __BuildControlImage3 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AllowExport = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowExport"
        ctrl.Checked = True
        __BuildControlAllowExport = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowExportImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.AllowExportImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowExportImage"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "Only Password List Administrators and Security Administrators are able to exp" & _
            "ort Password Lists"
        __BuildControlAllowExportImage = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTimeBasedAccessRequired() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.TimeBasedAccessRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TimeBasedAccessRequired"
        __BuildControlTimeBasedAccessRequired = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTimeBasedImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.TimeBasedImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TimeBasedImage"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "By selecting this option you will enforce Time Based Access to all Passwords " & _
            "in the List"
        __BuildControlTimeBasedImage = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHandshakeApprovalRequired() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.HandshakeApprovalRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HandshakeApprovalRequired"
        __BuildControlHandshakeApprovalRequired = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHandshakeImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.HandshakeImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HandshakeImage"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "By selecting this option you will enforce dual Handshake Approval as a require" & _
            "ment for granting all levels of access"
        __BuildControlHandshakeImage = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventPasswordReuseCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventPasswordReuseCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPasswordReuseCheckBox"
        ctrl.Checked = True
        ctrl.AutoPostBack = False
        ctrl.Attributes("onclick") = "PreventPasswordReuseClicked();"
        __BuildControlPreventPasswordReuseCheckBox = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventPasswordReuse() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.PreventPasswordReuse = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPasswordReuse"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.Text = "5"
        __BuildControlPreventPasswordReuse = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlForcePasswordGenerator() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ForcePasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ForcePasswordGenerator"
        __BuildControlForcePasswordGenerator = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHidePasswords() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.HidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswords"
        __BuildControlHidePasswords = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowGuide() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ShowGuide = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowGuide"
        __BuildControlShowGuide = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventDragDrop() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventDragDrop = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventDragDrop"
        ctrl.Checked = True
        ctrl.AutoPostBack = False
        __BuildControlPreventDragDrop = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage12() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image12"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "Prevent Drag and Drop in the Navigation Tree on the left hand pane."
        __BuildControlImage12 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventBadPasswordUse() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventBadPasswordUse = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventBadPasswordUse"
        ctrl.Checked = True
        ctrl.AutoPostBack = False
        __BuildControlPreventBadPasswordUse = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "A list of Bad Passwords are maintained by the Security Administrators of Passwo" & _
            "rdstate."
        __BuildControlImage11 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProvideAccessReason() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ProvideAccessReason = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProvideAccessReason"
        ctrl.Checked = False
        __BuildControlProvideAccessReason = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventExpiryDateModification() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.PreventExpiryDateModification = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventExpiryDateModification"
        ctrl.Checked = False
        ctrl.AutoPostBack = False
        __BuildControlPreventExpiryDateModification = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSetExpiryDateOption() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.SetExpiryDateOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SetExpiryDateOption"
        ctrl.Checked = False
        ctrl.AutoPostBack = False
        ctrl.Attributes("onclick") = "SetExpiryDateClicked();"
        __BuildControlSetExpiryDateOption = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSetExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.SetExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SetExpiryDate"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.Text = "0"
        __BuildControlSetExpiryDate = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDateResetOption() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ExpiryDateResetOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateResetOption"
        ctrl.Checked = False
        ctrl.AutoPostBack = False
        ctrl.Attributes("onclick") = "ResetExpiryDateClicked();"
        __BuildControlExpiryDateResetOption = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlResetExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.ResetExpiryDate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ResetExpiryDate"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.Text = "0"
        __BuildControlResetExpiryDate = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationPerSession() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.AuthenticationPerSession = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPerSession"
        __BuildControlAuthenticationPerSession = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = "If this option is not selected, the Additional Authentication is required ever" & _
            "y time the user wishes to access the Password List. Records from this Password Li" & _
            "st will also be excluded from any search results for Password Folders or the Pass" & _
            "words Home page."
        __BuildControlImage10 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowActiveDirectoryActions() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.ShowActiveDirectoryActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowActiveDirectoryActions"
        __BuildControlShowActiveDirectoryActions = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ToolTip = "Use these options to quicly create a new Password List based on a Template or e" & _
            "xisting Password List."
        __BuildControlImage1 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyTemplate() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyTemplate"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(380.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control178(ctrl.Items)
        __BuildControlCopyTemplate = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control179()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "- Copy Settings From Template -"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control179 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyPasswordList() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyPasswordList"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(380.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control180(ctrl.Items)
        __BuildControlCopyPasswordList = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control181()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "- Copy Settings from Password List -"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control181 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkToTemplate() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox
        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.LinkToTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkToTemplate"
        ctrl.Checked = False
        ctrl.AutoPostBack = True
        __BuildControlLinkToTemplate = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage14() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image14"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ToolTip = "Select which Password List or Password List Template you would like to apply th" & _
            "e same permissions from."
        __BuildControlImage14 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyPermissionsTemplate() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.CopyPermissionsTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyPermissionsTemplate"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(380.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(380.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = True
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control182(ctrl.Items)
        __BuildControlCopyPermissionsTemplate = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control182(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control183()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "- Copy Permissions from Template -"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control183 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "- Copy Permissions from Password List -"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control185 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control185()
        __ctrl.Add(__ctrl1)
    End Sub

End Class
End Namespace
