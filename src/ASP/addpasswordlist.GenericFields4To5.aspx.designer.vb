Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField4Settings"
        Me.__BuildControl__control314(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control322(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control323()
        items.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control324()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control322(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control325(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control326()
        items.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control327()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField4PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField4PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control325(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField4Settings = ctrl
        ctrl.ID = "PasswordField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim strengthPolicy As Global.Telerik.Web.UI.RadComboBox
        Dim generator As Global.Telerik.Web.UI.RadComboBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Select Password Generator options." & vbCrLf & "                                                    "))
        strengthPolicy = Me.__BuildControlGenField4PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        generator = Me.__BuildControlGenField4PasswordGenerator()
        parser.AddParsedSubObject(generator)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField4Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField4Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField4Settings = ctrl
        ctrl.ID = "SelectField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlSelectField4Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField4Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField4Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField4Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField4Settings = ctrl
        ctrl.ID = "RadioField4Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlRadioField4Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5CheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.GenericField5Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Label"
        ctrl.Text = "Generic Field 5"
        ctrl.CssClass = "GenField"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Textbox"
        ctrl.Text = "Generic Field 5"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5RequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5EncryptCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim textItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control329()
        items.Add(textItem)
        Dim freeTextItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control330()
        items.Add(freeTextItem)
        Dim passwordItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control331()
        items.Add(passwordItem)
        Dim selectItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control332()
        items.Add(selectItem)
        Dim radioItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control333()
        items.Add(radioItem)
        Dim dateItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control334()
        items.Add(dateItem)
        Dim urlItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control335()
        items.Add(urlItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField5Settings"
        Me.__BuildControl__control328(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control336(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control337()
        items.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control338()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control336(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control339(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control340()
        items.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control341()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField5PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField5PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control339(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField5Settings = ctrl
        ctrl.ID = "PasswordField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim strengthPolicy As Global.Telerik.Web.UI.RadComboBox
        Dim generator As Global.Telerik.Web.UI.RadComboBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Select Password Generator options." & vbCrLf & "                                                    "))
        strengthPolicy = Me.__BuildControlGenField5PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        generator = Me.__BuildControlGenField5PasswordGenerator()
        parser.AddParsedSubObject(generator)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField5Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField5Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField5Settings = ctrl
        ctrl.ID = "SelectField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlSelectField5Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField5Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField5Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField5Settings = ctrl
        ctrl.ID = "RadioField5Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlRadioField5Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

End Class
End Namespace
