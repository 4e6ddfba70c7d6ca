Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6CheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField6CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6CheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Label() As Label
        Dim result As Label
        Dim ctrl As Label = New Label()
        GenericField6Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Label"
        ctrl.Text = "Generic Field 6"
        ctrl.CssClass = "GenField"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "")
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Textbox() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField6Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Textbox"
        ctrl.Text = "Generic Field 6"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6RequiredCheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField6RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6RequiredCheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6EncryptCheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField6EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6EncryptCheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control345() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control342(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control343()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control344()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control345()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control346()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control347()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control348()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control349()
        items.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6FieldType() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GenField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        Dim size As Unit = New Unit(320.0R, UnitType.Pixel)
        ctrl.Width = size
        size = New Unit(220.0R, UnitType.Pixel)
        ctrl.MaxHeight = size
        ctrl.OnClientSelectedIndexChanged = "showField6Settings"
        __BuildControl__control342(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control350(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control351()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control352()
        items.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6PasswordStrengthPolicy() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GenField6PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        Dim size As Unit = New Unit(320.0R, UnitType.Pixel)
        ctrl.Width = size
        ctrl.CausesValidation = False
        size = New Unit(220.0R, UnitType.Pixel)
        ctrl.MaxHeight = size
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        __BuildControl__control350(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Generator assigned to Password List"
        item.Value = ""
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control353(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control354()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control355()
        items.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6PasswordGenerator() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GenField6PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField6PasswordGenerator"
        ctrl.Skin = "Metro"
        Dim size As Unit = New Unit(320.0R, UnitType.Pixel)
        ctrl.Width = size
        ctrl.CausesValidation = False
        size = New Unit(220.0R, UnitType.Pixel)
        ctrl.MaxHeight = size
        __BuildControl__control353(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField6Settings() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        PasswordField6Settings = ctrl
        ctrl.ID = "PasswordField6Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim strengthPolicy As RadComboBox, generator As RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Select Password Generator options." & vbCrLf & "                                                    "))
        strengthPolicy = __BuildControlGenField6PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        generator = __BuildControlGenField6PasswordGenerator()
        parser.AddParsedSubObject(generator)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField6Values() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        SelectField6Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField6Values"
        Dim size As Unit = New Unit(316.0R, UnitType.Pixel)
        ctrl.Width = size
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField6Settings() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        SelectField6Settings = ctrl
        ctrl.ID = "SelectField6Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim valuesBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        valuesBox = __BuildControlSelectField6Values()
        parser.AddParsedSubObject(valuesBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField6Values() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        RadioField6Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField6Values"
        Dim size As Unit = New Unit(316.0R, UnitType.Pixel)
        ctrl.Width = size
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField6Settings() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        RadioField6Settings = ctrl
        ctrl.ID = "RadioField6Settings"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim valuesBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        valuesBox = __BuildControlRadioField6Values()
        parser.AddParsedSubObject(valuesBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7CheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField7CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7CheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Label() As Label
        Dim result As Label
        Dim ctrl As Label = New Label()
        GenericField7Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Label"
        ctrl.Text = "Generic Field 7"
        ctrl.CssClass = "GenField"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "")
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Textbox() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField7Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Textbox"
        ctrl.Text = "Generic Field 7"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7RequiredCheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField7RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7RequiredCheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7EncryptCheckBox() As CheckBox
        Dim result As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        GenericField7EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7EncryptCheckBox"
        ctrl.Text = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Text Field"
        item.Value = "1"
        item.ToolTip = "A basic single line text box custom field to allow simple text input"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Free Text Field (unlimited text)"
        item.Value = "2"
        item.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password"
        item.Value = "3"
        item.ToolTip = "A masked password field"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Select List"
        item.Value = "4"
        item.ToolTip = "A single select list with a configurable list of options"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Radio Buttons"
        item.Value = "5"
        item.ToolTip = "A list of radio buttons"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Date Picker"
        item.Value = "6"
        item.ToolTip = "A date field with a popup date calendar for choosing the date"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL Field"
        item.Value = "7"
        item.ToolTip = "A URL field which can be clicked on to open a web site"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control356(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control357()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control358()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control359()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control360()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control361()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control362()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control363()
        items.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField7FieldType() As RadComboBox
        Dim result As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GenField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField7FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        Dim size As Unit = New Unit(320.0R, UnitType.Pixel)
        ctrl.Width = size
        size = New Unit(220.0R, UnitType.Pixel)
        ctrl.MaxHeight = size
        ctrl.OnClientSelectedIndexChanged = "showField7Settings"
        __BuildControl__control356(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Policy assigned to Password List"
        item.Value = ""
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control364(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control365()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control366()
        items.Add(item2)
    End Sub

End Class
End Namespace
