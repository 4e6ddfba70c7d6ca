Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim __ctrl As Telerik.Web.UI.RadEditor = New Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Height = New Unit(480.0R, UnitType.Pixel)
        __ctrl.AutoResizeHeight = False
        __ctrl.Width = New Unit(1040.0R, UnitType.Pixel)
        __ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.EnableResize = False
        __ctrl.BorderStyle = BorderStyle.None
        __ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines
        Me.__BuildControl__control412(__ctrl.CssFiles)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.GuidePage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GuidePage"
        Dim __ctrl1 As Telerik.Web.UI.RadEditor
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        __ctrl1 = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel2() As Label
        Dim __ctrl As Label = New Label()
        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = "API Key"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIKey() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKey"
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenerateNewKeyButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.GenerateNewKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Generate New Key"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_RetrievePasswords() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_RetrievePasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_RetrievePasswords"
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_UpdatePasswords() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_UpdatePasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_UpdatePasswords"
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_AddPasswords() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_AddPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_AddPasswords"
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_RetrieveHistory() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_RetrieveHistory = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_RetrieveHistory"
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_ReturnBlankPasswords() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_ReturnBlankPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_ReturnBlankPasswords"
        __ctrl.Checked = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPI_ReturnBlankPasswordsGenericFields() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.API_ReturnBlankPasswordsGenericFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "API_ReturnBlankPasswordsGenericFields"
        __ctrl.Checked = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIAllowedIPRanges() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.APIAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIAllowedIPRanges"
        __ctrl.Width = New Unit(1020.0R, UnitType.Pixel)
        __ctrl.TextMode = TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAPIKeyPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKeyPage"
        Dim __ctrl1 As Label
        Dim __ctrl2, __ctrl3 As TextBox
        Dim __ctrl4 As LinkButton
        Dim __ctrl5, __ctrl6, __ctrl7, __ctrl8, __ctrl9, __ctrl10 As CheckBox
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44470, 1026, True))
        __ctrl1 = Me.__BuildControlLabel2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>"))
        __ctrl3 = Me.__BuildControlAPIKey()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 "))
        __ctrl4 = Me.__BuildControlGenerateNewKeyButton()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45496, 670, True))
        __ctrl5 = Me.__BuildControlAPI_RetrievePasswords()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl(" API is authorized to retrieve Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        "))
        __ctrl6 = Me.__BuildControlAPI_UpdatePasswords()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl(" API is authorized to update Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        "))
        __ctrl7 = Me.__BuildControlAPI_AddPasswords()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New LiteralControl(" API is authorized to add new Passwords" & vbCrLf & "                                        <br />" & vbCrLf & "                                        "))
        __ctrl8 = Me.__BuildControlAPI_RetrieveHistory()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New LiteralControl(" API is authorized to retrieve Password History" & vbCrLf & "                                        <br />" & vbCrLf & "                                        "))
        __ctrl9 = Me.__BuildControlAPI_ReturnBlankPasswords()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New LiteralControl(" Return blank Password value instead of actual Password" & vbCrLf & "                                        <br />" & vbCrLf & "                                        "))
        __ctrl10 = Me.__BuildControlAPI_ReturnBlankPasswordsGenericFields()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46166, 1750, True))
        __ctrl2 = Me.__BuildControlAPIAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47916, 265, True))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.CssClass = "multiPage"
        Dim __ctrl1, __ctrl2, __ctrl3, __ctrl4 As Telerik.Web.UI.RadPageView
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <!-- Beginning of Password List Details Tab -->" & vbCrLf & vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControlPasswordListDetailsPage()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Password List Details Tab -->" & vbCrLf & vbCrLf & "                    <!-- Beginning of Customize Fields Tab -->" & vbCrLf & "                        "))
        __ctrl2 = Me.__BuildControlCustomizeFieldsPage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Customize Fields Tab -->" & vbCrLf & vbCrLf & "                    <!-- Beginning of Guide Tab -->" & vbCrLf & "                        "))
        __ctrl3 = Me.__BuildControlGuidePage()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Guide Tab -->" & vbCrLf & vbCrLf & "                    <!-- Beginning of API Key Tab -->" & vbCrLf & "                    "))
        __ctrl4 = Me.__BuildControlAPIKeyPage()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                <!-- End of API Key Tab -->" & vbCrLf & "                    " & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSaveButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Save"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSaveAddButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.SaveAddButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveAddButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCancelButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.CancelButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CancelButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPrivatePasswordList() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.PrivatePasswordList = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrivatePasswordList"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenSelectedTreeNode() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.HiddenSelectedTreeNode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HiddenSelectedTreeNode"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim __ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.ControlToValidate = "PasswordList"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.ErrorMessage = "Password List is a required field"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim __ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator3"
        __ctrl.ControlToValidate = "Password"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Password for Additional Authentication is a required field"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim __ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator1"
        __ctrl.ControlToValidate = "PreventPasswordReuse"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Prevent Password Reuse field"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim __ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator2"
        __ctrl.ControlToValidate = "ResetExpiryDate"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Reset Expiry Date field"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
        Dim __ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator3"
        __ctrl.ControlToValidate = "SetExpiryDate"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Set the Expiry Date field"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
        Dim __ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator5"
        __ctrl.ControlToValidate = "AddDaysToExpiryDate"
        __ctrl.Display = ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Add Days to Expiry Date field - on the Reset Options tab"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim __ctrl As ValidationSummary = New ValidationSummary()
        Me.ValidationSummary1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidationSummary1"
        __ctrl.Height = New Unit(67.0R, UnitType.Pixel)
        __ctrl.ShowMessageBox = True
        __ctrl.ShowSummary = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl2 As CheckBox
        Dim __ctrl3 As TextBox
        Dim __ctrl4, __ctrl5 As RequiredFieldValidator
        Dim __ctrl6, __ctrl7, __ctrl8, __ctrl9 As RegularExpressionValidator
        Dim __ctrl10 As ValidationSummary
        Dim __ctrl11, __ctrl12, __ctrl13 As HtmlGenericControl
        Dim __ctrl14 As Telerik.Web.UI.RadTabStrip
        Dim __ctrl15 As Telerik.Web.UI.RadMultiPage
        Dim __ctrl16, __ctrl17, __ctrl18 As LinkButton
        Dim __parser As IParserAccessor
        __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        __ctrl1 = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48181, 269, True))
        __ctrl11 = Me.__BuildControlNormalPermissiondDiv()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __ctrl12 = Me.__BuildControlUserAccountPolicyLabel()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __ctrl13 = Me.__BuildControlPropPermissionsDiv1()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        <table>" & vbCrLf & "            <tr><td style=""padding-left: 3px;"">" & vbCrLf & "                         " & vbCrLf & "            "))
        __ctrl14 = Me.__BuildControlRadTabStrip1()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                    "))
        __ctrl15 = Me.__BuildControlRadMultiPage1()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td></tr>" & vbCrLf & "            <tr><td align=""right"">" & vbCrLf & "                <div style=""margin-top: 6px;"">" & vbCrLf & "                "))
        __ctrl16 = Me.__BuildControlSaveButton()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        __ctrl17 = Me.__BuildControlSaveAddButton()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        __ctrl18 = Me.__BuildControlCancelButton()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </td></tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "        <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
        __ctrl2 = Me.__BuildControlPrivatePasswordList()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl3 = Me.__BuildControlHiddenSelectedTreeNode()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(" <!-- Used so we can store the selected tree node value from the page /navigation/passwords.aspx -->" & vbCrLf & "        " & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
        __ctrl4 = Me.__BuildControlRequiredFieldValidator1()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl5 = Me.__BuildControlRequiredFieldValidator3()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl6 = Me.__BuildControlRegularExpressionValidator1()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl7 = Me.__BuildControlRegularExpressionValidator2()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl8 = Me.__BuildControlRegularExpressionValidator3()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl9 = Me.__BuildControlRegularExpressionValidator5()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        __ctrl10 = Me.__BuildControlValidationSummary1()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "       "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As HtmlForm
        Dim __ctrl As HtmlForm = New HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As Telerik.Web.UI.RadScriptManager
        Dim __ctrl2 As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl3 As Telerik.Web.UI.RadAjaxPanel
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        __ctrl1 = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        __ctrl2 = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        __ctrl3 = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_addpasswordlist_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __ctrl1 As HtmlHead
        Dim __ctrl2 As HtmlForm
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        __ctrl1 = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        __ctrl2 = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(passwords_shared_addpasswordlist_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(passwords_shared_addpasswordlist_aspx.__fileDependencies)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -56589927
    End Function
End Class
End Namespace
