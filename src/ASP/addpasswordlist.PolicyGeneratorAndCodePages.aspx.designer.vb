Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeImagePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        NodeImagePanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NodeImagePanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Dim nodeImageControl As Image = __BuildControlNodeImage()
        parser.AddParsedSubObject(nodeImageControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Dim imageCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlImageComboBox()
        parser.AddParsedSubObject(imageCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim hintButtonControl As Image = __BuildControlHintButton()
        parser.AddParsedSubObject(hintButtonControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim ctrl As New Label()
        Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Password Strength Policy"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        PasswordStrengthComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(307.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim ctrl As New Image()
        Image6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image6"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Select which Password Strength Policy you would like applied to this Password List"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthImage() As ImageButton
        Dim ctrl As New ImageButton()
        PasswordStrengthImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthImage"
        ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        ctrl.CausesValidation = False
        ctrl.ToolTip = "Click to view Password Strength Policy for this selection"
        ctrl.OnClientClick = "PreviewPasswordStrengthPolicy(); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrengthPolicyPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        StrengthPolicyPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StrengthPolicyPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Dim strengthCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlPasswordStrengthComboBox()
        parser.AddParsedSubObject(strengthCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim guideImage As Image = __BuildControlImage6()
        parser.AddParsedSubObject(guideImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim strengthButton As ImageButton = __BuildControlPasswordStrengthImage()
        parser.AddParsedSubObject(strengthButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Password Generator Policy"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        PasswordGeneratorComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(307.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Image
        Dim ctrl As New Image()
        Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Select which Password Generator Policy you would like applied to this Password List"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        ctrl.ToolTip = "Click to view Password Generator options for this selection"
        ctrl.OnClientClick = "PreviewPasswordGeneratorOptions(); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; position: absolute;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        PasswordGeneratorPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Dim generatorCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlPasswordGeneratorComboBox()
        parser.AddParsedSubObject(generatorCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim guideImage As Image = __BuildControlImage7()
        parser.AddParsedSubObject(guideImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim generateButton As ImageButton = __BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim ctrl As New Label()
        Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Code Page"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Passwordstate Default Code Page"
        item.Value = ""
        item.Selected = True
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Return item
    End Function
End Class
End Namespace
