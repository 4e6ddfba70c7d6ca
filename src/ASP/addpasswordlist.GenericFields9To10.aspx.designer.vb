Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField9EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9EncryptCheckBox"

        ctrl.Text = ""

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control385() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Text Field"

        ctrl.Value = "1"

        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control386() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Free Text Field (unlimited text)"

        ctrl.Value = "2"

        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control387() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Password"

        ctrl.Value = "3"

        ctrl.ToolTip = "A masked password field"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control388() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Select List"

        ctrl.Value = "4"

        ctrl.ToolTip = "A single select list with a configurable list of options"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Radio Buttons"

        ctrl.Value = "5"

        ctrl.ToolTip = "A list of radio buttons"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Date Picker"

        ctrl.Value = "6"

        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "URL Field"

        ctrl.Value = "7"

        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control384(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control385()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control386()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control387()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control388()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control389()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control390()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control391()
        __ctrl.Add(__ctrl7)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField9FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField9Settings"
        __BuildControl__control384(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Policy assigned to Password List"

        ctrl.Value = ""

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control394() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control392(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control393()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control394()
        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField9PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField9PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("style", "padding-top: 5px; display: none;")
        __BuildControl__control392(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Generator assigned to Password List"

        ctrl.Value = ""

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control395(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control396()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control397()
        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField9PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField9PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField9PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control395(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordField9Settings = ctrl
        ctrl.ID = "PasswordField9Settings"
        ctrl.Attributes.Add("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Select Password Generator options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox

        __ctrl2 = Me.__BuildControlGenField9PasswordStrengthPolicy

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox

        __ctrl4 = Me.__BuildControlGenField9PasswordGenerator

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelectField9Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SelectField9Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField9Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelectField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SelectField9Settings = ctrl
        ctrl.ID = "SelectField9Settings"
        ctrl.Attributes.Add("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Enter your List values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox

        __ctrl2 = Me.__BuildControlSelectField9Values

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioField9Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RadioField9Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField9Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.RadioField9Settings = ctrl
        ctrl.ID = "RadioField9Settings"
        ctrl.Attributes.Add("style", "display: none;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        Enter your Radio values below, separated by commas.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox

        __ctrl2 = Me.__BuildControlRadioField9Values

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField10CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10CheckBox"

        ctrl.Text = ""

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Label"

        ctrl.Text = "Generic Field 10"
        ctrl.CssClass = "GenField"
        ctrl.Attributes.Add("onclick", "showTextbox(this.id);")
        ctrl.Attributes.Add("style", "")

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10Textbox() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField10Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Textbox"

        ctrl.Text = "Generic Field 10"
        ctrl.Attributes.Add("style", "display: none;")
        ctrl.Attributes.Add("onblur", "hideTextbox(this.id);")
        ctrl.Attributes.Add("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField10RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10RequiredCheckBox"

        ctrl.Text = ""

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField10EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10EncryptCheckBox"

        ctrl.Text = ""

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control399() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Text Field"

        ctrl.Value = "1"

        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Free Text Field (unlimited text)"

        ctrl.Value = "2"

        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control401() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Password"

        ctrl.Value = "3"

        ctrl.ToolTip = "A masked password field"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control402() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Select List"

        ctrl.Value = "4"

        ctrl.ToolTip = "A single select list with a configurable list of options"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control403() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Radio Buttons"

        ctrl.Value = "5"

        ctrl.ToolTip = "A list of radio buttons"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control404() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Date Picker"

        ctrl.Value = "6"

        ctrl.ToolTip = "A date field with a popup date calendar for choosing the date"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control405() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "URL Field"

        ctrl.Value = "7"

        ctrl.ToolTip = "A URL field which can be clicked on to open a web site"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control398(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control399()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control400()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control401()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control402()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control403()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control404()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control405()
        __ctrl.Add(__ctrl7)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField10FieldType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField10FieldType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanged = "showField10Settings"
        __BuildControl__control398(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control407() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Policy assigned to Password List"

        ctrl.Value = ""

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control408() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control406(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control407()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control408()
        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenField10PasswordStrengthPolicy() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenField10PasswordStrengthPolicy = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField10PasswordStrengthPolicy"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("style", "padding-top: 5px; display: none;")
        __BuildControl__control406(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control410() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Use Generator assigned to Password List"

        ctrl.Value = ""

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control411() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = ""

        ctrl.IsSeparator = True

        ctrl.CssClass = "BaseColor"

        ctrl.Attributes.Add("style", "height: 10px !important;")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control409(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control410()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control411()
        __ctrl.Add(__ctrl2)

    End Sub

End Class
End Namespace
