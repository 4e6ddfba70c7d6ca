Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SelectField2Settings = ctrl

        ctrl.ID = "SelectField2Settings"

        ctrl.Attributes.Add("style", "display: none;")

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.__BuildControlSelectField2Values

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        __BuildControlSelectField2Settings = ctrl

        Return __BuildControlSelectField2Settings

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RadioField2Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "RadioField2Values"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlRadioField2Values = ctrl

        Return __BuildControlRadioField2Values

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.RadioField2Settings = ctrl

        ctrl.ID = "RadioField2Settings"

        ctrl.Attributes.Add("style", "display: none;")

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.__BuildControlRadioField2Values

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        __BuildControlRadioField2Settings = ctrl

        Return __BuildControlRadioField2Settings

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField3CheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField3CheckBox"

        ctrl.Text = ""

        __BuildControlGenericField3CheckBox = ctrl

        Return __BuildControlGenericField3CheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField3Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField3Label"

        ctrl.Text = "Generic Field 3"

        ctrl.CssClass = "GenField"

        ctrl.Attributes.Add("onclick", "showTextbox(this.id);")

        ctrl.Attributes.Add("style", "")

        __BuildControlGenericField3Label = ctrl

        Return __BuildControlGenericField3Label

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField3Textbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField3Textbox"

        ctrl.Text = "Generic Field 3"

        ctrl.Attributes.Add("style", "display: none;")

        ctrl.Attributes.Add("onblur", "hideTextbox(this.id);")

        ctrl.Attributes.Add("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        __BuildControlGenericField3Textbox = ctrl

        Return __BuildControlGenericField3Textbox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField3RequiredCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField3RequiredCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField3RequiredCheckBox = ctrl

        Return __BuildControlGenericField3RequiredCheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField3EncryptCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField3EncryptCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField3EncryptCheckBox = ctrl

        Return __BuildControlGenericField3EncryptCheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Text Field"

        ctrl.Value = "1"

        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        __BuildControl__control301 = ctrl

        Return __BuildControl__control301

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Free Text Field (unlimited text)"

        ctrl.Value = "2"

        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        __BuildControl__control302 = ctrl

        Return __BuildControl__control302

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Password"

        ctrl.Value = "3"

        ctrl.ToolTip = "A masked password field"

        __BuildControl__control303 = ctrl

        Return __BuildControl__control303

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Select List"

        ctrl.Value = "4"

        ctrl.ToolTip = "A single select list with a configurable list of options"

        __BuildControl__control304 = ctrl

        Return __BuildControl__control304

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Radio Buttons"

        ctrl.Value = "5"

        ctrl.ToolTip = "A list of radio buttons"

        __BuildControl__control305 = ctrl

        Return __BuildControl__control305

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Date Picker"

        ctrl.Value = "6"

        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        __BuildControl__control306 = ctrl

        Return __BuildControl__control306

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "URL Field"

        ctrl.Value = "7"

        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        __BuildControl__control307 = ctrl

        Return __BuildControl__control307

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control300(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control301

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control302

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control303

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control304

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control305

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control306

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control307

        __ctrl.Add(ctrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField3FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenField3FieldType"

        ctrl.Skin = "Metro"

        ctrl.CausesValidation = False

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.OnClientSelectedIndexChanged = "showField3Settings"

        Me.__BuildControl__control300(ctrl.Items)

        __BuildControlGenField3FieldType = ctrl

        Return __BuildControlGenField3FieldType

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Use Policy assigned to Password List"

        ctrl.Value = ""

        __BuildControl__control309 = ctrl

        Return __BuildControl__control309

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        __BuildControl__control310 = ctrl

        Return __BuildControl__control310

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control308(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control309

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control310

        __ctrl.Add(ctrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField3PasswordStrengthPolicy = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenField3PasswordStrengthPolicy"

        ctrl.Skin = "Metro"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.CausesValidation = False

        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Attributes.Add("style", "padding-top: 5px; display: none;")

        Me.__BuildControl__control308(ctrl.Items)

        __BuildControlGenField3PasswordStrengthPolicy = ctrl

        Return __BuildControlGenField3PasswordStrengthPolicy

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Use Generator assigned to Password List"

        ctrl.Value = ""

        __BuildControl__control312 = ctrl

        Return __BuildControl__control312

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        __BuildControl__control313 = ctrl

        Return __BuildControl__control313

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control311(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control312

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control313

        __ctrl.Add(ctrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField3PasswordGenerator = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenField3PasswordGenerator"

        ctrl.Skin = "Metro"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.CausesValidation = False

        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__BuildControl__control311(ctrl.Items)

        __BuildControlGenField3PasswordGenerator = ctrl

        Return __BuildControlGenField3PasswordGenerator

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordField3Settings = ctrl

        ctrl.ID = "PasswordField3Settings"

        ctrl.Attributes.Add("style", "display: none;")

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Select Password Generator options." & vbCrLf & "                                                    "))

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = Me.__BuildControlGenField3PasswordStrengthPolicy

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))

        __ctrl = Me.__BuildControlGenField3PasswordGenerator

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        __BuildControlPasswordField3Settings = ctrl

        Return __BuildControlPasswordField3Settings

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField3Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelectField3Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "SelectField3Values"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlSelectField3Values = ctrl

        Return __BuildControlSelectField3Values

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SelectField3Settings = ctrl

        ctrl.ID = "SelectField3Settings"

        ctrl.Attributes.Add("style", "display: none;")

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.__BuildControlSelectField3Values

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        __BuildControlSelectField3Settings = ctrl

        Return __BuildControlSelectField3Settings

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField3Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RadioField3Values = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "RadioField3Values"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControlRadioField3Values = ctrl

        Return __BuildControlRadioField3Values

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.RadioField3Settings = ctrl

        ctrl.ID = "RadioField3Settings"

        ctrl.Attributes.Add("style", "display: none;")

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.__BuildControlRadioField3Values

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        __BuildControlRadioField3Settings = ctrl

        Return __BuildControlRadioField3Settings

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField4CheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField4CheckBox"

        ctrl.Text = ""

        __BuildControlGenericField4CheckBox = ctrl

        Return __BuildControlGenericField4CheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField4Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField4Label"

        ctrl.Text = "Generic Field 4"

        ctrl.CssClass = "GenField"

        ctrl.Attributes.Add("onclick", "showTextbox(this.id);")

        ctrl.Attributes.Add("style", "")

        __BuildControlGenericField4Label = ctrl

        Return __BuildControlGenericField4Label

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField4Textbox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField4Textbox"

        ctrl.Text = "Generic Field 4"

        ctrl.Attributes.Add("style", "display: none;")

        ctrl.Attributes.Add("onblur", "hideTextbox(this.id);")

        ctrl.Attributes.Add("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        __BuildControlGenericField4Textbox = ctrl

        Return __BuildControlGenericField4Textbox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField4RequiredCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField4RequiredCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField4RequiredCheckBox = ctrl

        Return __BuildControlGenericField4RequiredCheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField4EncryptCheckBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "GenericField4EncryptCheckBox"

        ctrl.Text = ""

        __BuildControlGenericField4EncryptCheckBox = ctrl

        Return __BuildControlGenericField4EncryptCheckBox

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Text Field"

        ctrl.Value = "1"

        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        __BuildControl__control315 = ctrl

        Return __BuildControl__control315

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Free Text Field (unlimited text)"

        ctrl.Value = "2"

        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        __BuildControl__control316 = ctrl

        Return __BuildControl__control316

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Password"

        ctrl.Value = "3"

        ctrl.ToolTip = "A masked password field"

        __BuildControl__control317 = ctrl

        Return __BuildControl__control317

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Select List"

        ctrl.Value = "4"

        ctrl.ToolTip = "A single select list with a configurable list of options"

        __BuildControl__control318 = ctrl

        Return __BuildControl__control318

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Radio Buttons"

        ctrl.Value = "5"

        ctrl.ToolTip = "A list of radio buttons"

        __BuildControl__control319 = ctrl

        Return __BuildControl__control319

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Date Picker"

        ctrl.Value = "6"

        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        __BuildControl__control320 = ctrl

        Return __BuildControl__control320

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "URL Field"

        ctrl.Value = "7"

        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        __BuildControl__control321 = ctrl

        Return __BuildControl__control321

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control314(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control315

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control316

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control317

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control318

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control319

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control320

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control321

        __ctrl.Add(ctrl)

    End Sub

End Class
End Namespace
