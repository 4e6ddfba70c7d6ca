Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Wang Taiwan"
        item.Value = "x-cp20005"
        item.ToolTip = "CodePage = x-cp20005"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (DOS)"
        item.Value = "ibm850"
        item.ToolTip = "CodePage = ibm850"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (IA5)"
        item.Value = "x-IA5"
        item.ToolTip = "CodePage = x-IA5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (ISO)"
        item.Value = "iso-8859-1"
        item.ToolTip = "CodePage = iso-8859-1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Mac)"
        item.Value = "macintosh"
        item.ToolTip = "CodePage = macintosh"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Windows)"
        item.Value = "Windows-1252"
        item.ToolTip = "CodePage = Windows-1252"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control19())
        items.Add(__BuildControl__control20())
        items.Add(__BuildControl__control21())
        items.Add(__BuildControl__control22())
        items.Add(__BuildControl__control23())
        items.Add(__BuildControl__control24())
        items.Add(__BuildControl__control25())
        items.Add(__BuildControl__control26())
        items.Add(__BuildControl__control27())
        items.Add(__BuildControl__control28())
        items.Add(__BuildControl__control29())
        items.Add(__BuildControl__control30())
        items.Add(__BuildControl__control31())
        items.Add(__BuildControl__control32())
        items.Add(__BuildControl__control33())
        items.Add(__BuildControl__control34())
        items.Add(__BuildControl__control35())
        items.Add(__BuildControl__control36())
        items.Add(__BuildControl__control37())
        items.Add(__BuildControl__control38())
        items.Add(__BuildControl__control39())
        items.Add(__BuildControl__control40())
        items.Add(__BuildControl__control41())
        items.Add(__BuildControl__control42())
        items.Add(__BuildControl__control43())
        items.Add(__BuildControl__control44())
        items.Add(__BuildControl__control45())
        items.Add(__BuildControl__control46())
        items.Add(__BuildControl__control47())
        items.Add(__BuildControl__control48())
        items.Add(__BuildControl__control49())
        items.Add(__BuildControl__control50())
        items.Add(__BuildControl__control51())
        items.Add(__BuildControl__control52())
        items.Add(__BuildControl__control53())
        items.Add(__BuildControl__control54())
        items.Add(__BuildControl__control55())
        items.Add(__BuildControl__control56())
        items.Add(__BuildControl__control57())
        items.Add(__BuildControl__control58())
        items.Add(__BuildControl__control59())
        items.Add(__BuildControl__control60())
        items.Add(__BuildControl__control61())
        items.Add(__BuildControl__control62())
        items.Add(__BuildControl__control63())
        items.Add(__BuildControl__control64())
        items.Add(__BuildControl__control65())
        items.Add(__BuildControl__control66())
        items.Add(__BuildControl__control67())
        items.Add(__BuildControl__control68())
        items.Add(__BuildControl__control69())
        items.Add(__BuildControl__control70())
        items.Add(__BuildControl__control71())
        items.Add(__BuildControl__control72())
        items.Add(__BuildControl__control73())
        items.Add(__BuildControl__control74())
        items.Add(__BuildControl__control75())
        items.Add(__BuildControl__control76())
        items.Add(__BuildControl__control77())
        items.Add(__BuildControl__control78())
        items.Add(__BuildControl__control79())
        items.Add(__BuildControl__control80())
        items.Add(__BuildControl__control81())
        items.Add(__BuildControl__control82())
        items.Add(__BuildControl__control83())
        items.Add(__BuildControl__control84())
        items.Add(__BuildControl__control85())
        items.Add(__BuildControl__control86())
        items.Add(__BuildControl__control87())
        items.Add(__BuildControl__control88())
        items.Add(__BuildControl__control89())
        items.Add(__BuildControl__control90())
        items.Add(__BuildControl__control91())
        items.Add(__BuildControl__control92())
        items.Add(__BuildControl__control93())
        items.Add(__BuildControl__control94())
        items.Add(__BuildControl__control95())
        items.Add(__BuildControl__control96())
        items.Add(__BuildControl__control97())
        items.Add(__BuildControl__control98())
        items.Add(__BuildControl__control99())
        items.Add(__BuildControl__control100())
        items.Add(__BuildControl__control101())
        items.Add(__BuildControl__control102())
        items.Add(__BuildControl__control103())
        items.Add(__BuildControl__control104())
        items.Add(__BuildControl__control105())
        items.Add(__BuildControl__control106())
        items.Add(__BuildControl__control107())
        items.Add(__BuildControl__control108())
        items.Add(__BuildControl__control109())
        items.Add(__BuildControl__control110())
        items.Add(__BuildControl__control111())
        items.Add(__BuildControl__control112())
        items.Add(__BuildControl__control113())
        items.Add(__BuildControl__control114())
        items.Add(__BuildControl__control115())
        items.Add(__BuildControl__control116())
        items.Add(__BuildControl__control117())
        items.Add(__BuildControl__control118())
        items.Add(__BuildControl__control119())
        items.Add(__BuildControl__control120())
        items.Add(__BuildControl__control121())
        items.Add(__BuildControl__control122())
        items.Add(__BuildControl__control123())
        items.Add(__BuildControl__control124())
        items.Add(__BuildControl__control125())
        items.Add(__BuildControl__control126())
        items.Add(__BuildControl__control127())
        items.Add(__BuildControl__control128())
        items.Add(__BuildControl__control129())
        items.Add(__BuildControl__control130())
        items.Add(__BuildControl__control131())
        items.Add(__BuildControl__control132())
        items.Add(__BuildControl__control133())
        items.Add(__BuildControl__control134())
        items.Add(__BuildControl__control135())
        items.Add(__BuildControl__control136())
        items.Add(__BuildControl__control137())
        items.Add(__BuildControl__control138())
        items.Add(__BuildControl__control139())
        items.Add(__BuildControl__control140())
        items.Add(__BuildControl__control141())
        items.Add(__BuildControl__control142())
        items.Add(__BuildControl__control143())
        items.Add(__BuildControl__control144())
        items.Add(__BuildControl__control145())
        items.Add(__BuildControl__control146())
        items.Add(__BuildControl__control147())
        items.Add(__BuildControl__control148())
        items.Add(__BuildControl__control149())
        items.Add(__BuildControl__control150())
        items.Add(__BuildControl__control151())
        items.Add(__BuildControl__control152())
        items.Add(__BuildControl__control153())
        items.Add(__BuildControl__control154())
        items.Add(__BuildControl__control155())
        items.Add(__BuildControl__control156())
        items.Add(__BuildControl__control157())
        items.Add(__BuildControl__control158())
        items.Add(__BuildControl__control159())
        items.Add(__BuildControl__control160())
        items.Add(__BuildControl__control161())
        items.Add(__BuildControl__control162())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As RadComboBox
        Dim combo As New RadComboBox()
        CodePage = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CodePage"
        combo.Skin = "Metro"
        combo.AutoPostBack = True
        combo.CausesValidation = False
        combo.Width = New Unit(307.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        __BuildControl__control18(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As WebControls.Image
        Dim img As New WebControls.Image()
        Image8 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image8"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Select which Code Page to use when importing and exporting data"
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCodePagePanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        CodePagePanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "CodePagePanel"
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = DirectCast(panel, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Dim combo As RadComboBox = __BuildControlCodePage()
        parser.AddParsedSubObject(combo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;"))
        Dim img As WebControls.Image = __BuildControlImage8()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <br /><br />" & vbCrLf & "                                                        "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As WebControls.Label
        Dim lbl As New WebControls.Label()
        Label8 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label8"
        lbl.Text = "Additional Authentication"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "None Required"
        item.Value = "0"
        item.Selected = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Separate Password"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Active Directory Authentication"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use ScramblePad Authentication"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Forms Based Authentication"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Google Authenticator"
        item.Value = "5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use RSA SecurID Authentication"
        item.Value = "6"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Email Temporary Pin Code"
        item.Value = "7"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use AuthAnvil Authentication"
        item.Value = "8"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Duo Authentication"
        item.Value = "9"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use SafeNet Push Authentication"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use One-Time Password"
        item.Value = "11"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use RADIUS Authentication"
        item.Value = "12"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control163(ByVal items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control164())
        items.Add(__BuildControl__control165())
        items.Add(__BuildControl__control166())
        items.Add(__BuildControl__control167())
        items.Add(__BuildControl__control168())
        items.Add(__BuildControl__control169())
        items.Add(__BuildControl__control170())
        items.Add(__BuildControl__control171())
        items.Add(__BuildControl__control172())
        items.Add(__BuildControl__control173())
        items.Add(__BuildControl__control174())
        items.Add(__BuildControl__control175())
        items.Add(__BuildControl__control176())
        items.Add(__BuildControl__control177())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationType() As RadComboBox
        Dim combo As New RadComboBox()
        AuthenticationType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AuthenticationType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.Width = New Unit(307.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        combo.OnClientSelectedIndexChanged = "showHideAuthPassword"
        __BuildControl__control163(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As WebControls.Image
        Dim img As New WebControls.Image()
        Image9 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image9"
        img.ImageUrl = "~/images/viewguide.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.ToolTip = "Choose an additional authentication method which must be met prior to the  Password List being display on the screen. Note: When searching via Passwords Home page or Password Folders, search results for the Password List will be excluded."
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As WebControls.TextBox
        Dim box As New WebControls.TextBox()
        Password = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Password"
        box.Width = New Unit(300.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.TextMode = TextBoxMode.Password
        box.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(box, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return box
    End Function
End Class
End Namespace
