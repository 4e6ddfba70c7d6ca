Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField10PasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenField10PasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenField10PasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(320.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control409(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordField10Settings = ctrl
        ctrl.ID = "PasswordField10Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim strengthPolicy As Global.Telerik.Web.UI.RadComboBox
        Dim generator As Global.Telerik.Web.UI.RadComboBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Select Password Generator options." & vbCrLf & "                                                    "))
        strengthPolicy = Me.__BuildControlGenField10PasswordStrengthPolicy()
        parser.AddParsedSubObject(strengthPolicy)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br />" & vbCrLf & "                                                    "))
        generator = Me.__BuildControlGenField10PasswordGenerator()
        parser.AddParsedSubObject(generator)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField10Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelectField10Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelectField10Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SelectField10Settings = ctrl
        ctrl.ID = "SelectField10Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your List values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlSelectField10Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField10Values() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RadioField10Values = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioField10Values"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(316.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RadioField10Settings = ctrl
        ctrl.ID = "RadioField10Settings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim values As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        Enter your Radio values below, separated by commas.<br />" & vbCrLf & "                                                        "))
        values = Me.__BuildControlRadioField10Values()
        parser.AddParsedSubObject(values)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function
End Class
End Namespace
