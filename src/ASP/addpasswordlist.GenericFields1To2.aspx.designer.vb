Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''__BuildControl__control277 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Radio Buttons"
        ctrl.Value = "5"
        ctrl.ToolTip = "A list of radio buttons"

        __BuildControl__control277 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control278 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Date Picker"
        ctrl.Value = "6"
        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        __BuildControl__control278 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control279 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "URL Field"
        ctrl.Value = "7"
        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        __BuildControl__control279 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control272 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control272(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control273()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control274()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control275()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control276()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control277()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control278()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control279()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField1FieldType builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField1FieldType() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField1Settings"
        Me.__BuildControl__control272(ctrl.Items)

        __BuildControlGenField1FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control281 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Policy assigned to Password List"
        ctrl.Value = ""

        __BuildControl__control281 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control282 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        __BuildControl__control282 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control280 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control280(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control281()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control282()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField1PasswordStrengthPolicy builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField1PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1PasswordStrengthPolicy = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1PasswordStrengthPolicy"
        ctrl.Skin = "Metro"

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control280(ctrl.Items)

        __BuildControlGenField1PasswordStrengthPolicy = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control284 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Generator assigned to Password List"
        ctrl.Value = ""

        __BuildControl__control284 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control285 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        __BuildControl__control285 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control283 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control283(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control284()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control285()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField1PasswordGenerator builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField1PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField1PasswordGenerator = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField1PasswordGenerator"
        ctrl.Skin = "Metro"

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control283(ctrl.Items)

        __BuildControlGenField1PasswordGenerator = ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordField1Settings builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField1Settings = ctrl

        ctrl.ID = "PasswordField1Settings"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Select Password Generator options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrlGenField1PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGenField1PasswordStrengthPolicy()

        parser.AddParsedSubObject(ctrlGenField1PasswordStrengthPolicy)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrlGenField1PasswordGenerator As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGenField1PasswordGenerator()

        parser.AddParsedSubObject(ctrlGenField1PasswordGenerator)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        __BuildControlPasswordField1Settings = ctrl

    End Function

    '''<summary>
    '''__BuildControlSelectField1Values builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSelectField1Values() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField1Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField1Values"

        ctrl.Width = New System.Web.UI.WebControls.Unit(316.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlSelectField1Values = ctrl

    End Function

    '''<summary>
    '''__BuildControlSelectField1Settings builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSelectField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField1Settings = ctrl

        ctrl.ID = "SelectField1Settings"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Enter your List values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrlSelectField1Values As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSelectField1Values()

        parser.AddParsedSubObject(ctrlSelectField1Values)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        __BuildControlSelectField1Settings = ctrl

    End Function

    '''<summary>
    '''__BuildControlRadioField1Values builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadioField1Values() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField1Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField1Values"

        ctrl.Width = New System.Web.UI.WebControls.Unit(316.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlRadioField1Values = ctrl

    End Function

    '''<summary>
    '''__BuildControlRadioField1Settings builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadioField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField1Settings = ctrl

        ctrl.ID = "RadioField1Settings"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Enter your Radio values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrlRadioField1Values As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRadioField1Values()

        parser.AddParsedSubObject(ctrlRadioField1Values)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        __BuildControlRadioField1Settings = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2CheckBox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2CheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2CheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2CheckBox"

        ctrl.Text = ""

        __BuildControlGenericField2CheckBox = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2Label builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField2Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Label"
        ctrl.Text = "Generic Field 2"
        ctrl.CssClass = "GenField"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showTextbox(this.id);")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "")

        __BuildControlGenericField2Label = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2Textbox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2Textbox() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2Textbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2Textbox"
        ctrl.Text = "Generic Field 2"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onblur", "hideTextbox(this.id);")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        __BuildControlGenericField2Textbox = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2RequiredCheckBox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2RequiredCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2RequiredCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField2RequiredCheckBox = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2EncryptCheckBox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox

        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2EncryptCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2EncryptCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField2EncryptCheckBox = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control287 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Text Field"
        ctrl.Value = "1"
        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        __BuildControl__control287 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control288 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Free Text Field (unlimited text)"
        ctrl.Value = "2"
        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        __BuildControl__control288 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control289 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Password"
        ctrl.Value = "3"
        ctrl.ToolTip = "A masked password field"

        __BuildControl__control289 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control290 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Select List"
        ctrl.Value = "4"
        ctrl.ToolTip = "A single select list with a configurable list of options"

        __BuildControl__control290 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control291 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Radio Buttons"
        ctrl.Value = "5"
        ctrl.ToolTip = "A list of radio buttons"

        __BuildControl__control291 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control292 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Date Picker"
        ctrl.Value = "6"
        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        __BuildControl__control292 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control293 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "URL Field"
        ctrl.Value = "7"
        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        __BuildControl__control293 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control286 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control286(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control287()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control288()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control289()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control290()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control291()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control292()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control293()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField2FieldType builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField2FieldType() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField2Settings"
        Me.__BuildControl__control286(ctrl.Items)

        __BuildControlGenField2FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control295 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control295() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Policy assigned to Password List"
        ctrl.Value = ""

        __BuildControl__control295 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control296 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        __BuildControl__control296 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control294 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control294(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control295()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control296()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField2PasswordStrengthPolicy builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField2PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2PasswordStrengthPolicy = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2PasswordStrengthPolicy"
        ctrl.Skin = "Metro"

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; display: none;")
        Me.__BuildControl__control294(ctrl.Items)

        __BuildControlGenField2PasswordStrengthPolicy = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control298 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Generator assigned to Password List"
        ctrl.Value = ""

        __BuildControl__control298 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control299 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")

        __BuildControl__control299 = ctrl

    End Function

    '''<summary>
    '''__BuildControl__control297 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control297(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control298()

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control299()

        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControlGenField2PasswordGenerator builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenField2PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField2PasswordGenerator = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField2PasswordGenerator"
        ctrl.Skin = "Metro"

        ctrl.Width = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control297(ctrl.Items)

        __BuildControlGenField2PasswordGenerator = ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordField2Settings builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField2Settings = ctrl

        ctrl.ID = "PasswordField2Settings"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Select Password Generator options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrlGenField2PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGenField2PasswordStrengthPolicy()

        parser.AddParsedSubObject(ctrlGenField2PasswordStrengthPolicy)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim ctrlGenField2PasswordGenerator As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGenField2PasswordGenerator()

        parser.AddParsedSubObject(ctrlGenField2PasswordGenerator)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        __BuildControlPasswordField2Settings = ctrl

    End Function

    '''<summary>
    '''__BuildControlSelectField2Values builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSelectField2Values() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField2Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField2Values"

        ctrl.Width = New System.Web.UI.WebControls.Unit(316.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlSelectField2Values = ctrl

    End Function

End Class
End Namespace
