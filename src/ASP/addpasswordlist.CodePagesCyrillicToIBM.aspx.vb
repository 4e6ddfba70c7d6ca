' Builds the entries of a Telerik RadComboBox list of character encodings, one private function
' per entry. Each function creates a RadComboBoxItem, applies the page's stylesheet skin to it,
' and then sets three strings: a readable label as Text, an encoding name as Value, and a ToolTip
' of "CodePage = " followed by that same name. The functions share no fields and return a new item
' on every call, so they can be called in any order and any number of times. The caller decides
' where each returned item goes and in what order it is shown.
Imports Telerik.Web.UI

Namespace ASP
Partial Class passwords_shared_addpasswordlist_aspx
    Inherits passwords_Shared_addpasswordlist

    ''' <summary>
    ''' Builds the Cyrillic KOI8-U entry. The attribute makes the debugger step over this function,
    ''' so a breakpoint is needed to stop inside it.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control50() As Telerik.Web.UI.RadComboBoxItem
        ' Until Return hands the item over, this local holds the only reference to it; after that
        ' the caller owns it.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A new item is made on every call, so calling this twice gives two independent objects
        ' that can be edited separately.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Applies the RadComboBoxItem skin from the page's StyleSheetTheme. It runs before Text,
        ' Value and ToolTip are set so that those explicit assignments win; moving it below them
        ' would let skin values replace them.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' Text is the label the user sees in the drop-down list.
        __ctrl.Text = "Cyrillic (KOI8-U)"
        ' Value is the string a selected item reports back, so code that reads the selection gets
        ' "koi8-u" rather than the label.
        __ctrl.Value = "koi8-u"
        ' The ToolTip repeats Value after "CodePage = " as a separate literal. Nothing ties the
        ' two together, so changing the Value means changing the ToolTip by hand.
        __ctrl.ToolTip = "CodePage = koi8-u"

        ' Returns the fully set item; nothing here adds it to a combo box.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Mac Cyrillic entry. Its Value uses the "x-" prefixed form, which is kept exactly
    ''' as written.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control51() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Same skin step as in every builder: the skin is applied first, so the three explicit
        ' properties override it.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Cyrillic (Mac)"
        __ctrl.Value = "x-mac-cyrillic"
        __ctrl.ToolTip = "CodePage = x-mac-cyrillic"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Windows Cyrillic entry, the last of the three Cyrillic variants together with
    ''' KOI8-U and Mac.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Cyrillic (Windows)"
        __ctrl.Value = "windows-1251"
        __ctrl.ToolTip = "CodePage = windows-1251"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Estonian ISO entry. Its Value is the name "iso-8859-13", all in lowercase.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control53() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Estonian (ISO)"
        __ctrl.Value = "iso-8859-13"
        __ctrl.ToolTip = "CodePage = iso-8859-13"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Europa" entry. The Value "x-Europa" mixes upper and lower case; each Value keeps
    ''' its case as written, so any comparison of these strings must allow for that.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Europa"
        __ctrl.Value = "x-Europa"
        __ctrl.ToolTip = "CodePage = x-Europa"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the French Canadian DOS entry. Its Value "IBM863" is uppercase, whereas several other
    ''' DOS entries, such as "ibm737", are lowercase.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control55() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "French Canadian (DOS)"
        __ctrl.Value = "IBM863"
        __ctrl.ToolTip = "CodePage = IBM863"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the German IA5 entry with the Value "x-IA5-German".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control56() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "German (IA5)"
        __ctrl.Value = "x-IA5-German"
        __ctrl.ToolTip = "CodePage = x-IA5-German"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first of five Greek entries: DOS here, then ISO, Mac, Windows and Modern DOS.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control57() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Greek (DOS)"
        __ctrl.Value = "ibm737"
        __ctrl.ToolTip = "CodePage = ibm737"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Greek ISO entry. The ToolTip must keep matching the Value "iso-8859-7" whenever either is
    ''' edited.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Greek (ISO)"
        __ctrl.Value = "iso-8859-7"
        __ctrl.ToolTip = "CodePage = iso-8859-7"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Greek Mac entry, using the "x-mac-" prefix in the same way as the Cyrillic Mac entry.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Greek (Mac)"
        __ctrl.Value = "x-mac-greek"
        __ctrl.ToolTip = "CodePage = x-mac-greek"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Greek Windows entry. Its Value follows the same "windows-" pattern as the Cyrillic one
    ''' above.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Greek (Windows)"
        __ctrl.Value = "windows-1253"
        __ctrl.ToolTip = "CodePage = windows-1253"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Greek Modern DOS entry. Its label adds ", Modern" to tell it apart from the plain Greek DOS
    ''' entry, and its Value is "ibm869".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Greek, Modern (DOS)"
        __ctrl.Value = "ibm869"
        __ctrl.ToolTip = "CodePage = ibm869"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hebrew DOS entry. Its Value "DOS-862" uses a different naming form from the "ibm" and "IBM"
    ''' DOS entries.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (DOS)"
        __ctrl.Value = "DOS-862"
        __ctrl.ToolTip = "CodePage = DOS-862"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hebrew ISO-Logical entry. Its Value differs from the ISO-Visual one that follows only by the
    ''' trailing "-I", so the label is the only readable clue to which is which.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' The capital "I" at the end of the Value is kept as written and appears again in the
        ' ToolTip.
        __ctrl.Text = "Hebrew (ISO-Logical)"
        __ctrl.Value = "iso-8859-8-I"
        __ctrl.ToolTip = "CodePage = iso-8859-8-I"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hebrew ISO-Visual entry, whose Value "iso-8859-8" has no suffix.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (ISO-Visual)"
        __ctrl.Value = "iso-8859-8"
        __ctrl.ToolTip = "CodePage = iso-8859-8"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hebrew Mac entry, in the "x-mac-" form.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (Mac)"
        __ctrl.Value = "x-mac-hebrew"
        __ctrl.ToolTip = "CodePage = x-mac-hebrew"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Hebrew Windows entry, the last of the four Hebrew variants.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control66() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Hebrew (Windows)"
        __ctrl.Value = "windows-1255"
        __ctrl.ToolTip = "CodePage = windows-1255"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts the run of IBM EBCDIC entries, with the Arabic one first. From here the labels all
    ''' begin with "IBM EBCDIC (" and name a language or region.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control67() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Arabic)"
        __ctrl.Value = "IBM420"
        __ctrl.ToolTip = "CodePage = IBM420"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Cyrillic Russian entry, with the Value "IBM880".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control68() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"
        __ctrl.Value = "IBM880"
        __ctrl.ToolTip = "CodePage = IBM880"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Cyrillic Serbian-Bulgarian entry. Its Value uses the "cp" form ("cp1025") instead of
    ''' "IBM".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control69() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
        __ctrl.Value = "cp1025"
        __ctrl.ToolTip = "CodePage = cp1025"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Denmark-Norway entry. The next builder is its "-Euro" partner, which has a separate
    ''' Value.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control70() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Denmark-Norway)"
        __ctrl.Value = "IBM277"
        __ctrl.ToolTip = "CodePage = IBM277"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Denmark-Norway-Euro entry. Like the other Euro variants, its Value is a zero-padded
    ''' "IBM011xx" name.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
        __ctrl.Value = "IBM01142"
        __ctrl.ToolTip = "CodePage = IBM01142"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Finland-Sweden entry, paired with the Euro entry that follows.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control72() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Finland-Sweden)"
        __ctrl.Value = "IBM278"
        __ctrl.ToolTip = "CodePage = IBM278"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Finland-Sweden-Euro entry, with the Value "IBM01143".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
        __ctrl.Value = "IBM01143"
        __ctrl.ToolTip = "CodePage = IBM01143"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC France entry, paired with its Euro variant in the next builder.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (France)"
        __ctrl.Value = "IBM297"
        __ctrl.ToolTip = "CodePage = IBM297"

        Return __ctrl
    End Function

    ''' <summary>
    ''' France-Euro entry. Selecting it reports "IBM01147", not "IBM297".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (France-Euro)"
        __ctrl.Value = "IBM01147"
        __ctrl.ToolTip = "CodePage = IBM01147"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Germany entry, followed by its Euro variant.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control76() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Germany)"
        __ctrl.Value = "IBM273"
        __ctrl.ToolTip = "CodePage = IBM273"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Germany-Euro entry, with the Value "IBM01141".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Germany-Euro)"
        __ctrl.Value = "IBM01141"
        __ctrl.ToolTip = "CodePage = IBM01141"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Greek Modern entry. It appears before the plain Greek entry and uses the "cp875" form
    ''' of Value.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Greek Modern)"
        __ctrl.Value = "cp875"
        __ctrl.ToolTip = "CodePage = cp875"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Greek entry, with the Value "IBM423".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Greek)"
        __ctrl.Value = "IBM423"
        __ctrl.ToolTip = "CodePage = IBM423"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Hebrew entry, with the Value "IBM424".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control80() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Hebrew)"
        __ctrl.Value = "IBM424"
        __ctrl.ToolTip = "CodePage = IBM424"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Icelandic entry, paired with the Euro entry that follows.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control81() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Icelandic)"
        __ctrl.Value = "IBM871"
        __ctrl.ToolTip = "CodePage = IBM871"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Icelandic-Euro entry, with the Value "IBM01149".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"
        __ctrl.Value = "IBM01149"
        __ctrl.ToolTip = "CodePage = IBM01149"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC International entry, followed by its Euro variant.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (International)"
        __ctrl.Value = "IBM500"
        __ctrl.ToolTip = "CodePage = IBM500"

        Return __ctrl
    End Function

    ''' <summary>
    ''' International-Euro entry, with the Value "IBM01148".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control84() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (International-Euro)"
        __ctrl.Value = "IBM01148"
        __ctrl.ToolTip = "CodePage = IBM01148"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Italy entry, followed by Italy-Euro.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control85() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Italy)"
        __ctrl.Value = "IBM280"
        __ctrl.ToolTip = "CodePage = IBM280"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Italy-Euro entry, with the Value "IBM01144".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control86() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Italy-Euro)"
        __ctrl.Value = "IBM01144"
        __ctrl.ToolTip = "CodePage = IBM01144"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Japanese katakana entry; the lowercase "katakana" in the label is shown exactly as
    ''' written.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control87() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Japanese katakana)"
        __ctrl.Value = "IBM290"
        __ctrl.ToolTip = "CodePage = IBM290"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Korean Extended entry. Its Value is the longer "x-EBCDIC-KoreanExtended" name rather
    ''' than an "IBM" number.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control88() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Korean Extended)"
        __ctrl.Value = "x-EBCDIC-KoreanExtended"
        __ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Multilingual Latin-2 entry, with the Value "IBM870".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control89() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"
        __ctrl.Value = "IBM870"
        __ctrl.ToolTip = "CodePage = IBM870"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Spain entry, followed by Spain-Euro.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control90() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Spain)"
        __ctrl.Value = "IBM284"
        __ctrl.ToolTip = "CodePage = IBM284"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Spain-Euro entry, with the Value "IBM01145".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control91() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Spain-Euro)"
        __ctrl.Value = "IBM01145"
        __ctrl.ToolTip = "CodePage = IBM01145"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Thai entry. Its Value "IBM-Thai" has a hyphen and a name instead of digits.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control92() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Thai)"
        __ctrl.Value = "IBM-Thai"
        __ctrl.ToolTip = "CodePage = IBM-Thai"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Turkish Latin-5 entry, with the Value "IBM1026".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control93() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"
        __ctrl.Value = "IBM1026"
        __ctrl.ToolTip = "CodePage = IBM1026"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC Turkish entry, with the Value "IBM905".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control94() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (Turkish)"
        __ctrl.Value = "IBM905"
        __ctrl.ToolTip = "CodePage = IBM905"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC UK entry, followed by UK-Euro.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control95() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (UK)"
        __ctrl.Value = "IBM285"
        __ctrl.ToolTip = "CodePage = IBM285"

        Return __ctrl
    End Function

    ''' <summary>
    ''' UK-Euro entry, with the Value "IBM01146".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control96() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (UK-Euro)"
        __ctrl.Value = "IBM01146"
        __ctrl.ToolTip = "CodePage = IBM01146"

        Return __ctrl
    End Function

    ''' <summary>
    ''' EBCDIC US-Canada entry, with the Value "IBM037". It is followed by its Euro variant.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (US-Canada)"
        __ctrl.Value = "IBM037"
        __ctrl.ToolTip = "CodePage = IBM037"

        Return __ctrl
    End Function

    ''' <summary>
    ''' US-Canada-Euro entry, with the Value "IBM01140".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"
        __ctrl.Value = "IBM01140"
        __ctrl.ToolTip = "CodePage = IBM01140"

        Return __ctrl
    End Function

    ''' <summary>
    ''' First of two entries labelled "IBM Latin-1". This one reports "IBM01047".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' This Text is identical to the next builder's Text, so looking an item up by its label
        ' would be ambiguous; only Value and ToolTip tell the two apart.
        __ctrl.Text = "IBM Latin-1"
        __ctrl.Value = "IBM01047"
        __ctrl.ToolTip = "CodePage = IBM01047"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Second "IBM Latin-1" entry, which reports "IBM00924". Keep its Value distinct from the
    ''' previous entry's, since the label cannot distinguish them.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM Latin-1"
        __ctrl.Value = "IBM00924"
        __ctrl.ToolTip = "CodePage = IBM00924"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Icelandic DOS entry, with the lowercase Value "ibm861".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Icelandic (DOS)"
        __ctrl.Value = "ibm861"
        __ctrl.ToolTip = "CodePage = ibm861"

        Return __ctrl
    End Function

    ''' <summary>
    ''' IBM5550 Taiwan entry. Its Value uses the "x-cp" form; like every other builder, it returns a
    ''' new, skinned item that the caller places.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "IBM5550 Taiwan"
        __ctrl.Value = "x-cp20003"
        __ctrl.ToolTip = "CodePage = x-cp20003"

        ' Returns the item. As in each builder, Value and ToolTip must be edited together to stay
        ' consistent.
        Return __ctrl
    End Function

End Class
End Namespace
