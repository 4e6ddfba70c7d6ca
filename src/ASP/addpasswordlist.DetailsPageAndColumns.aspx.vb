' Builds the details tab of the password list form as a tree of server controls, and keeps a page
' field pointing at each named control so page logic can read and set it later. The page view
' builder calls one builder per child control and adds it, with the literal HTML between controls,
' so the order of its calls is the rendered order. Each builder creates its control, stores it in
' its field, applies the theme skin, then sets the ID and initial state. The checkbox pairs set
' defaults for which record fields are shown and required, and the combo items list custom field
' types with values 1 to 4.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpasswordlist_aspx
    Inherits Global.passwords_Shared_addpasswordlist

    '''<summary>
    '''BuildControlPasswordListDetailsPage() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListDetailsPage() As Telerik.Web.UI.RadPageView
        ' A new view is created on every call, and the field assignment below always points at the
        ' most recent instance.
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView
        ' The field is assigned before any children are added, so it refers to the same instance
        ' that receives them. Code that reads PasswordListDetailsPage later sees the full
        ' contents.
        Me.PasswordListDetailsPage = ctrl
        ' The skin is applied before the ID and other properties are set, so any value assigned
        ' explicitly afterwards overrides the same value from the theme skin. Every builder in
        ' this class keeps this order.
        ctrl.ApplyStyleSheetSkin(Me)
        ' FindControl lookups depend on this server ID, as does any client script that targets the
        ' id rendered from it.
        ctrl.ID = "PasswordListDetailsPage"
        ' AddParsedSubObject is reached through IParserAccessor. Each call appends one child in
        ' sequence, so literals and controls must be added in exactly the order they should
        ' render.
        Dim __ctrl As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        ' CreateResourceBasedLiteralControl takes an offset and a length into the page's string
        ' resource. The chunks used here are contiguous: 32011 + 643 = 32654, which is the offset
        ' of the next chunk. The segments therefore tile one span without gaps or overlap, and
        ' changing one pair alone would duplicate or drop markup.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32011, 643, True))
        ' Each child builder both returns its control and sets the matching page field, so this
        ' local and the field name the same instance.
        Dim __ctrlImage5 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage5
        __ctrl.AddParsedSubObject(__ctrlImage5)
        ' Closes a legend started earlier and opens the layout table whose cells hold the labels
        ' and inputs added next. The CR LF pairs and runs of spaces only reproduce line breaks and
        ' indentation in the rendered HTML.
        __ctrl.AddParsedSubObject(New LiteralControl("</legend>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <table cellpadding=""0"" cellspacing=""0"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" "&
                "                                                    <td style=""height: 35px; width: 135px;"">"))
        ' Label12 goes into a cell fixed at 35 px high and 135 px wide.
        Dim __ctrlLabel12 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel12
        __ctrl.AddParsedSubObject(__ctrlLabel12)
        __ctrl.AddParsedSubObject(New LiteralControl("</td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td style=""height: 35px;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                            "))
        ' The sites image button and the site location label share one cell, separated by a
        ' non-breaking space literal.
        Dim __ctrlSitesImage As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlSitesImage
        __ctrl.AddParsedSubObject(__ctrlSitesImage)
        __ctrl.AddParsedSubObject(New LiteralControl("&nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                            "))
        Dim __ctrlSiteLocation As Global.System.Web.UI.WebControls.Label = Me.__BuildControlSiteLocation
        __ctrl.AddParsedSubObject(__ctrlSiteLocation)
        ' The chunk starts at 32654, exactly where the previous 643 characters ended, and runs 282
        ' characters to 32936.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32654, 282, True))
        ' Label1 is followed by the requiredField asterisk span, which marks the PasswordList text
        ' box in the next cell as mandatory. Label5, Label6 and Label7 carry the same marker,
        ' while Label3, Label4 and Label8 do not.
        Dim __ctrlLabel1 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel1
        __ctrl.AddParsedSubObject(__ctrlLabel1)
        __ctrl.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td style=""height: 30px;"">"))
        ' The PasswordList text box sits in a cell 30 px high, unlike the 35 px used by the
        ' neighbouring cells.
        Dim __ctrlPasswordList As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordList
        __ctrl.AddParsedSubObject(__ctrlPasswordList)
        ' The chunk runs from 32936 for 278 characters, to 33214, where the segment before the
        ' Description box begins.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32936, 278, True))
        Dim __ctrlLabel3 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel3
        __ctrl.AddParsedSubObject(__ctrlLabel3)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td style=""height: 35px;"">"))
        ' No asterisk literal surrounds the Description row, so nothing in this markup marks it as
        ' required.
        Dim __ctrlDescription As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDescription
        __ctrl.AddParsedSubObject(__ctrlDescription)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33214, 344, True))
        Dim __ctrlLabel4 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel4
        __ctrl.AddParsedSubObject(__ctrlLabel4)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td valign=""top"" style=""height: 35px;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        ' NodeImagePanel is a RadAjaxPanel, so its content can be refreshed by an AJAX request
        ' without reposting the whole page. Its cell is top aligned, so a taller panel does not
        ' pull the row's content to the middle.
        Dim __ctrlNodeImagePanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlNodeImagePanel
        __ctrl.AddParsedSubObject(__ctrlNodeImagePanel)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33558, 291, True))
        Dim __ctrlLabel5 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel5
        __ctrl.AddParsedSubObject(__ctrlLabel5)
        __ctrl.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td  valign=""top"" style=""height: 35px;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        ' The strength policy, generator and code page selectors each follow the same shape: a
        ' label with a required asterisk, then a RadAjaxPanel in a top-aligned cell.
        Dim __ctrlStrengthPolicyPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlStrengthPolicyPanel
        __ctrl.AddParsedSubObject(__ctrlStrengthPolicyPanel)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33849, 292, True))
        Dim __ctrlLabel6 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel6
        __ctrl.AddParsedSubObject(__ctrlLabel6)
        __ctrl.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td  valign=""top"" style=""height: 35px;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        ' The generator panel comes after the strength policy panel and before the code page
        ' panel. Moving any of them means moving its label, its asterisk literal and its resource
        ' chunk together.
        Dim __ctrlPasswordGeneratorPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordGeneratorPanel
        __ctrl.AddParsedSubObject(__ctrlPasswordGeneratorPanel)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34141, 291, True))
        Dim __ctrlLabel7 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel7
        __ctrl.AddParsedSubObject(__ctrlLabel7)
        __ctrl.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        <td valign=""top"" style=""height: 35px;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim __ctrlCodePagePanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlCodePagePanel
        __ctrl.AddParsedSubObject(__ctrlCodePagePanel)
        ' 34432 + 295 = 34727, the start of the chunk that follows Label8. Label8 has no asterisk
        ' literal of its own.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34432, 295, True))
        Dim __ctrlLabel8 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel8
        __ctrl.AddParsedSubObject(__ctrlLabel8)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34727, 258, True))
        ' RadAjaxPanel1 sits between two resource chunks, 34727 for 258 and 34985 for 499. After
        ' the second chunk come Image13 and a closing legend tag.
        Dim __ctrlRadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1
        __ctrl.AddParsedSubObject(__ctrlRadAjaxPanel1)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34985, 499, True))
        Dim __ctrlImage13 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage13
        __ctrl.AddParsedSubObject(__ctrlImage13)
        __ctrl.AddParsedSubObject(New LiteralControl("</legend>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        ' MarkAsPrivateDiv is an HtmlGenericControl, so server code can show, hide or restyle this
        ' block as a whole.
        Dim __ctrlMarkAsPrivateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlMarkAsPrivateDiv
        __ctrl.AddParsedSubObject(__ctrlMarkAsPrivateDiv)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' The caption for each option checkbox is the literal added right after it, so rewording
        ' an option means editing that literal.
        Dim __ctrlPasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPasswordResetEnabled
        __ctrl.AddParsedSubObject(__ctrlPasswordResetEnabled)
        ' Most options end in a non-breaking space followed by an info image, then a br literal
        ' that starts the next line. Options without an image end their caption directly with the
        ' line break.
        __ctrl.AddParsedSubObject(New LiteralControl(" Enable Password Resets - allows password resetting with other systems&nbsp;"))
        Dim __ctrlImage3 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage3
        __ctrl.AddParsedSubObject(__ctrlImage3)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' The export option follows the reset option's pattern: checkbox, caption, info image,
        ' line break.
        Dim __ctrlAllowExport As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlAllowExport
        __ctrl.AddParsedSubObject(__ctrlAllowExport)
        __ctrl.AddParsedSubObject(New LiteralControl(" Allow Password List to be Exported&nbsp;"))
        Dim __ctrlAllowExportImage As Global.System.Web.UI.WebControls.Image = Me.__BuildControlAllowExportImage
        __ctrl.AddParsedSubObject(__ctrlAllowExportImage)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' Time based access and handshake approval options each pair a checkbox with its own info
        ' image. The captions call both mandatory.
        Dim __ctrlTimeBasedAccessRequired As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlTimeBasedAccessRequired
        __ctrl.AddParsedSubObject(__ctrlTimeBasedAccessRequired)
        __ctrl.AddParsedSubObject(New LiteralControl(" Time Based Access Mandatory&nbsp;"))
        Dim __ctrlTimeBasedImage As Global.System.Web.UI.WebControls.Image = Me.__BuildControlTimeBasedImage
        __ctrl.AddParsedSubObject(__ctrlTimeBasedImage)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlHandshakeApprovalRequired As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlHandshakeApprovalRequired
        __ctrl.AddParsedSubObject(__ctrlHandshakeApprovalRequired)
        __ctrl.AddParsedSubObject(New LiteralControl(" Handshake Approval Mandatory&nbsp;"))
        Dim __ctrlHandshakeImage As Global.System.Web.UI.WebControls.Image = Me.__BuildControlHandshakeImage
        __ctrl.AddParsedSubObject(__ctrlHandshakeImage)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />                                                        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' The checkbox and the PreventPasswordReuse text box form one sentence. The number typed
        ' in the box completes "Prevent Password reuse for the last N passwords", so 5 reads as
        ' the last 5 passwords.
        Dim __ctrlPreventPasswordReuseCheckBox As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPreventPasswordReuseCheckBox
        __ctrl.AddParsedSubObject(__ctrlPreventPasswordReuseCheckBox)
        __ctrl.AddParsedSubObject(New LiteralControl(" Prevent Password reuse for the last "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlPreventPasswordReuse As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPreventPasswordReuse
        __ctrl.AddParsedSubObject(__ctrlPreventPasswordReuse)
        __ctrl.AddParsedSubObject(New LiteralControl(" passwords"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' From here through ProvideAccessReason, options with no info image end their caption with
        ' a br literal. Those with an image, PreventDragDrop and PreventBadPasswordUse, put the
        ' image first.
        Dim __ctrlForcePasswordGenerator As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlForcePasswordGenerator
        __ctrl.AddParsedSubObject(__ctrlForcePasswordGenerator)
        __ctrl.AddParsedSubObject(New LiteralControl(" Force the use of the selected Password Generator Policy"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlHidePasswords As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlHidePasswords
        __ctrl.AddParsedSubObject(__ctrlHidePasswords)
        __ctrl.AddParsedSubObject(New LiteralControl(" Hide Passwords from Non-Admin users, and disable copy-to-clipboard feature"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlShowGuide As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlShowGuide
        __ctrl.AddParsedSubObject(__ctrlShowGuide)
        __ctrl.AddParsedSubObject(New LiteralControl(" Popup the Guide on each access to this Password List"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlPreventDragDrop As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPreventDragDrop
        __ctrl.AddParsedSubObject(__ctrlPreventDragDrop)
        __ctrl.AddParsedSubObject(New LiteralControl(" Prevent Non-Admin users from Dragging and Dropping this Password List&nbsp;"))
        Dim __ctrlImage12 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage12
        __ctrl.AddParsedSubObject(__ctrlImage12)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlPreventBadPasswordUse As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPreventBadPasswordUse
        __ctrl.AddParsedSubObject(__ctrlPreventBadPasswordUse)
        __ctrl.AddParsedSubObject(New LiteralControl(" Prevent saving of Password records if a 'Bad' password is detected&nbsp;"))
        Dim __ctrlImage11 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage11
        __ctrl.AddParsedSubObject(__ctrlImage11)
        __ctrl.AddParsedSubObject(New LiteralControl("  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlProvideAccessReason As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlProvideAccessReason
        __ctrl.AddParsedSubObject(__ctrlProvideAccessReason)
        __ctrl.AddParsedSubObject(New LiteralControl(" Users must first specify a reason why they need to view, edit or copy passwords"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlPreventExpiryDateModification As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPreventExpiryDateModification
        __ctrl.AddParsedSubObject(__ctrlPreventExpiryDateModification)
        __ctrl.AddParsedSubObject(New LiteralControl(" Prevent Non-Admin users from manually changing values in Expiry Date fields"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' SetExpiryDate and ResetExpiryDate follow the reuse option's pattern: the text box
        ' completes the caption. A value of 90 reads as Current Date + 90 Days, for new passwords
        ' and for manual updates respectively.
        Dim __ctrlSetExpiryDateOption As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlSetExpiryDateOption
        __ctrl.AddParsedSubObject(__ctrlSetExpiryDateOption)
        __ctrl.AddParsedSubObject(New LiteralControl(" Set the Expiry Date to Current Date +  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlSetExpiryDate As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSetExpiryDate
        __ctrl.AddParsedSubObject(__ctrlSetExpiryDate)
        __ctrl.AddParsedSubObject(New LiteralControl(" Days when adding new passwords"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />        "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlExpiryDateResetOption As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlExpiryDateResetOption
        __ctrl.AddParsedSubObject(__ctrlExpiryDateResetOption)
        __ctrl.AddParsedSubObject(New LiteralControl(" Reset Expiry Date to Current Date +  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlResetExpiryDate As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlResetExpiryDate
        __ctrl.AddParsedSubObject(__ctrlResetExpiryDate)
        __ctrl.AddParsedSubObject(New LiteralControl(" Days when manually updating Passwords "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        ' The per-session authentication option is the last one built from a plain caption
        ' literal. The next option's trailing markup comes from a resource chunk instead.
        Dim __ctrlAuthenticationPerSession As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlAuthenticationPerSession
        __ctrl.AddParsedSubObject(__ctrlAuthenticationPerSession)
        __ctrl.AddParsedSubObject(New LiteralControl(" Additional Authentication only required once per session&nbsp;"))
        Dim __ctrlImage10 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage10
        __ctrl.AddParsedSubObject(__ctrlImage10)
        __ctrl.AddParsedSubObject(New LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "))
        Dim __ctrlShowActiveDirectoryActions As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlShowActiveDirectoryActions
        __ctrl.AddParsedSubObject(__ctrlShowActiveDirectoryActions)
        ' The chunk from 35484 of length 926 is the longest literal used here. It ends at 36410,
        ' where the next chunk starts.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35484, 926, True))
        Dim __ctrlImage1 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1
        __ctrl.AddParsedSubObject(__ctrlImage1)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36410, 300, True))
        ' Four RadComboBoxes follow in two pairs: CopyTemplate and CopyPasswordList, then
        ' CopyPermissionsTemplate and CopyPermissionsPasswordList. The LinkToTemplate checkbox and
        ' Image14 sit between the two pairs.
        Dim __ctrlCopyTemplate As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCopyTemplate
        __ctrl.AddParsedSubObject(__ctrlCopyTemplate)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        Dim __ctrlCopyPasswordList As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCopyPasswordList
        __ctrl.AddParsedSubObject(__ctrlCopyPasswordList)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        ' LinkToTemplate is placed right after the copy combo boxes, with its trailing markup in
        ' the 36710 chunk of 403 characters.
        Dim __ctrlLinkToTemplate As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlLinkToTemplate
        __ctrl.AddParsedSubObject(__ctrlLinkToTemplate)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36710, 403, True))
        Dim __ctrlImage14 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage14
        __ctrl.AddParsedSubObject(__ctrlImage14)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37113, 303, True))
        Dim __ctrlCopyPermissionsTemplate As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCopyPermissionsTemplate
        __ctrl.AddParsedSubObject(__ctrlCopyPermissionsTemplate)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                 <br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        Dim __ctrlCopyPermissionsPasswordList As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCopyPermissionsPasswordList
        __ctrl.AddParsedSubObject(__ctrlCopyPermissionsPasswordList)
        __ctrl.AddParsedSubObject(New LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        ' PropPermissionsDiv2 and Div1 are server-side containers, each followed by its own
        ' resource chunk.
        Dim __ctrlPropPermissionsDiv2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPropPermissionsDiv2
        __ctrl.AddParsedSubObject(__ctrlPropPermissionsDiv2)
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37416, 403, True))
        Dim __ctrlDiv1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDiv1
        __ctrl.AddParsedSubObject(__ctrlDiv1)
        ' The final chunk runs from 37819 for 349 characters, ending at 38168. Nothing is added to
        ' the view after it.
        __ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37819, 349, True))
        ' The view is returned populated but not yet attached to any parent. The field set above
        ' already refers to it.
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlTitleCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Title is the only field whose display box and required box both start ticked and
        ' disabled, so the user can neither hide the title nor make it optional. Browsers do not
        ' submit disabled inputs, so any change to these boxes has to be made on the server.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.TitleCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleCheckBox"
        ' Empty Text means the checkbox renders without a caption of its own. Every checkbox in
        ' this file from here on is built the same way.
        ctrl.Text = ""
        ' Enabled is set before Checked here and after it in the required box below. Both are
        ' plain property sets, so the order makes no difference.
        ctrl.Enabled = false
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlTitleRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Required box for the title, locked ticked like the display box above.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.TitleRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleRequiredCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        ctrl.Enabled = false
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlUserNameCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' UserName is shown by default but optional: the display box starts ticked, the required
        ' box below starts unticked, and both stay editable.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.UserNameCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlUserNameRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' No Checked assignment, so this box starts unticked, which is the CheckBox default.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.UserNameRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlDescriptionCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Description uses the same defaults as UserName: shown, editable, not required.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.DescriptionCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DescriptionCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlDescriptionRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescriptionRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Starts unticked, so Description is optional by default.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.DescriptionRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DescriptionRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlAccountTypeCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAccountTypeCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Neither AccountType box is ticked, so this field starts hidden and optional.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.AccountTypeCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlAccountTypeRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAccountTypeRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Left unticked and editable, like its display box.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.AccountTypeRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountTypeRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlURLCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlURLCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' URL has the same defaults as AccountType: both boxes start unticked and editable.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.URLCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlURLRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlURLRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' URL required box, unticked by default.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.URLRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlPasswordCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Password is shown by default, but unlike Title its required box starts unticked and
        ' editable.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlPasswordRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' No Checked or Enabled assignment, so the user can make Password mandatory or leave it
        ' optional.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlPasswordStrengthCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordStrengthCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' The strength display box starts ticked and editable.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordStrengthCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlPasswordStrengthRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordStrengthRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' One of only two boxes locked on; the other is TitleRequiredCheckBox. Strength stays
        ' required as far as the form in the browser allows, even if its display box is cleared.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordStrengthRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthRequiredCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        ctrl.Enabled = false
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlExpiryDateCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDateCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' ExpiryDate starts shown, with its required box unticked.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.ExpiryDateCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlExpiryDateRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDateRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Editable and unticked, so expiry can be made mandatory per list.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.ExpiryDateRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDateRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlNotesCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotesCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Notes starts shown and optional, like Description.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.NotesCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesCheckBox"
        ctrl.Text = ""
        ctrl.Checked = true
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlNotesRequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotesRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Unticked by default.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.NotesRequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesRequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlGenericField1CheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Unlike the named fields, the generic field starts hidden because no Checked is set.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField1CheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1CheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlGenericField1Label() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        ' This label and GenericField1Textbox work as a pair for renaming the field in place.
        ' Clicking the label calls showTextbox, and the textbox starts hidden and calls
        ' hideTextbox on blur or Enter. Both start with the text "Generic Field 1".
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label
        Me.GenericField1Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1"
        ctrl.CssClass = "GenField"
        ' this.id is the rendered client id, which can differ from the server ID
        ' GenericField1Label when the label sits inside a naming container. The script functions
        ' therefore receive client ids, not server IDs.
        ctrl.Attributes.Add("onclick", "showTextbox(this.id);")
        ctrl.Attributes.Add("style", "")
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlGenericField1Textbox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Textbox() As Global.System.Web.UI.WebControls.TextBox
        ' The textbox half of the rename pair. Its server-side Text is what the page reads as the
        ' field's caption on postback.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField1Textbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Textbox"
        ctrl.Text = "Generic Field 1"
        ' The box is hidden with inline display none rather than Visible = False, so it is still
        ' rendered and its value is still posted back while hidden.
        ctrl.Attributes.Add("style", "display: none;")
        ctrl.Attributes.Add("onblur", "hideTextbox(this.id);")
        ' keyCode 13 is Enter. Returning false cancels the key's default action, so pressing Enter
        ' in the box hides it instead of submitting the form.
        ctrl.Attributes.Add("onkeydown", "if (event.keyCode == 13) { hideTextbox(this.id); return false; }")
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlGenericField1RequiredCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Starts unticked and editable, like the other optional required boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField1RequiredCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1RequiredCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControlGenericField1EncryptCheckBox() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        ' Only the generic field has an encrypt box among the builders here. Like its required
        ' box, it starts unticked.
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField1EncryptCheckBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1EncryptCheckBox"
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''BuildControl__control273() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Combo items get no ID and no page field, so they are reached only through the combo box
        ' that holds them. ApplyStyleSheetSkin is still called so they pick up theme skins like
        ' other controls.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Text Field"
        ' Value is the string "1", which is what SelectedValue returns when this Text Field entry
        ' is chosen. The values are explicit strings, so reordering the items does not change the
        ' value tied to each type.
        ctrl.Value = "1"
        ctrl.ToolTip = "A basic single line text box custom field to allow simple text input"
        Return ctrl
    End Function

    '''<summary>
    '''BuildControl__control274() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The multiline free text type has value "2". Its tooltip explains the choice when the
        ' user hovers over it in the list.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Free Text Field (unlimited text)"
        ctrl.Value = "2"
        ctrl.ToolTip = "A multiline text area custom field to allow input of longer text strings"
        Return ctrl
    End Function

    '''<summary>
    '''BuildControl__control275() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The masked password type has value "3".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password"
        ctrl.Value = "3"
        ctrl.ToolTip = "A masked password field"
        Return ctrl
    End Function

    '''<summary>
    '''BuildControl__control276() Builder Method
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The select list type has value "4", the last of the four type items built here.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Select List"
        ctrl.Value = "4"
        ctrl.ToolTip = "A single select list with a configurable list of options"
        Return ctrl
    End Function

End Class
End Namespace
