Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Partial Class passwords_Shared_addpasswordlist
    Inherits Page


    ''' <summary>
    ''' Fills the column settings section of the form from a stored list or template. A non-empty
    ''' template ID takes precedence and the list ID is then ignored; otherwise the list ID is used.
    ''' Whichever ID is used passes through CInt, so it must be numeric text. Empty or non-numeric
    ''' text throws InvalidCastException before any control changes.
    ''' </summary>
    Public Sub ApplyPasswordListColumnSettings(PasswordListID As String, PasswordListTemplateID As String)

        ' Both branches assign dt, so it is never Nothing when the row count is read below.
        Dim dt As DataTable
        ' Nothing compares equal to "" in Visual Basic, so a Nothing template ID also takes the
        ' list branch.
        If PasswordListTemplateID = "" Then
            dt = Passwordstate.PasswordList.QueryPasswordListColumnSettings(CInt(PasswordListID))
        Else
            ' The template query selects the same ColumnSettings columns, so the code below reads
            ' both sources by the same column names.
            dt = Passwordstate.PasswordListTemplate.QueryPasswordListTemplateColumnSettings(CInt(PasswordListTemplateID))
        End If

        ' These arrays have no initial value. Each one is assigned by Split inside the loop before
        ' it is read, and a later row replaces all of them.
        Dim ColumnDisplayedUserNames As String()
        Dim ColumnDisplayedDescriptions As String()
        Dim ColumnDisplayedAccountTypes As String()
        Dim ColumnDisplayedURLs As String()
        Dim ColumnDisplayedExpiryDates As String()
        Dim ColumnDisplayedNotes As String()
        Dim ColumnGenericField1 As String()
        Dim ColumnGenericField2 As String()
        Dim ColumnGenericField3 As String()
        Dim ColumnGenericField4 As String()
        Dim ColumnGenericField5 As String()
        Dim ColumnGenericField6 As String()
        Dim ColumnGenericField7 As String()
        Dim ColumnGenericField8 As String()
        Dim ColumnGenericField9 As String()
        Dim ColumnGenericField10 As String()
        Dim ColumnDisplayedPasswords As String()
        Dim ColumnDisplayedPasswordStrengths As String()

        ' With no rows, no control is touched and the form keeps whatever values it already had.
        If dt.Rows.Count = 0 Then
            ' this should never really happen
        Else
            ' Every pass overwrites every control below, so if the query returns several rows the
            ' form shows the settings of the last row.
            For Each row As DataRow In dt.Rows
                ' Each *_Settings column holds one semicolon-separated record. For a generic field
                ' the parts are 0 shown, 1 required, 2 label, 3 field type, 4 password strength
                ' policy, 5 password generator, 6 option values and 7 encrypt. The fixed columns
                ' use only parts 0 and 1. Split keeps empty entries, so "True;False;Account
                ' ID;3;2;1;;False" gives eight parts with part 6 empty. A semicolon inside a label
                ' or an option list shifts every later part by one position.
                ColumnDisplayedUserNames = row("UserName_Settings").Split(New Char() {";"c})
                ' row(...) returns Object, so Split is called late-bound. A NULL column comes back
                ' as DBNull, which has no Split member, and the call fails with a
                ' MissingMemberException.
                ColumnDisplayedDescriptions = row("Description_Settings").Split(New Char() {";"c})
                ColumnDisplayedAccountTypes = row("AccountType_Settings").Split(New Char() {";"c})
                ColumnDisplayedURLs = row("URL_Settings").Split(New Char() {";"c})
                ' The splits run in a different order from the checkbox assignments. Each array is
                ' only read after all the splits are done, so the order of these lines does not
                ' matter.
                ColumnDisplayedPasswords = row("Password_Settings").Split(New Char() {";"c})
                ColumnDisplayedPasswordStrengths = row("PasswordStrength_Settings").Split(New Char() {";"c})
                ColumnDisplayedExpiryDates = row("ExpiryDate_Settings").Split(New Char() {";"c})
                ColumnDisplayedNotes = row("Notes_Settings").Split(New Char() {";"c})
                ColumnGenericField1 = row("GenericField1_Settings").Split(New Char() {";"c})
                ColumnGenericField2 = row("GenericField2_Settings").Split(New Char() {";"c})
                ColumnGenericField3 = row("GenericField3_Settings").Split(New Char() {";"c})
                ColumnGenericField4 = row("GenericField4_Settings").Split(New Char() {";"c})
                ColumnGenericField5 = row("GenericField5_Settings").Split(New Char() {";"c})
                ColumnGenericField6 = row("GenericField6_Settings").Split(New Char() {";"c})
                ColumnGenericField7 = row("GenericField7_Settings").Split(New Char() {";"c})
                ColumnGenericField8 = row("GenericField8_Settings").Split(New Char() {";"c})
                ColumnGenericField9 = row("GenericField9_Settings").Split(New Char() {";"c})
                ColumnGenericField10 = row("GenericField10_Settings").Split(New Char() {";"c})

                ' The string part is converted to Boolean implicitly. "True" and "False" in any
                ' case convert, and so does numeric text such as "1" or "0". Any other text throws
                ' InvalidCastException. A record with fewer than two parts throws
                ' IndexOutOfRangeException on the required flag.
                UserNameCheckBox.Checked = ColumnDisplayedUserNames(0)
                ' The shown and required flags are set independently. Example: "False;True" leaves
                ' the column unchecked but its required box checked; nothing here clears one flag
                ' because of the other.
                UserNameRequiredCheckBox.Checked = ColumnDisplayedUserNames(1)

                DescriptionCheckBox.Checked = ColumnDisplayedDescriptions(0)
                DescriptionRequiredCheckBox.Checked = ColumnDisplayedDescriptions(1)

                AccountTypeCheckBox.Checked = ColumnDisplayedAccountTypes(0)
                AccountTypeRequiredCheckBox.Checked = ColumnDisplayedAccountTypes(1)

                URLCheckBox.Checked = ColumnDisplayedURLs(0)
                URLRequiredCheckBox.Checked = ColumnDisplayedURLs(1)

                ' The password column follows the same two-part rule as the other fixed columns,
                ' even though generic fields of type 3 have extra password parts.
                PasswordCheckBox.Checked = ColumnDisplayedPasswords(0)
                PasswordRequiredCheckBox.Checked = ColumnDisplayedPasswords(1)

                PasswordStrengthCheckBox.Checked = ColumnDisplayedPasswordStrengths(0)
                PasswordStrengthRequiredCheckBox.Checked = ColumnDisplayedPasswordStrengths(1)

                ExpiryDateCheckBox.Checked = ColumnDisplayedExpiryDates(0)
                ExpiryDateRequiredCheckBox.Checked = ColumnDisplayedExpiryDates(1)

                NotesCheckBox.Checked = ColumnDisplayedNotes(0)
                NotesRequiredCheckBox.Checked = ColumnDisplayedNotes(1)

                ' Parts 0 to 7 are indexed in this block whatever the field type, so every generic
                ' field record needs at least eight parts. A shorter record throws
                ' IndexOutOfRangeException. Controls set before the throw keep their new values
                ' and later ones are never set.
                GenericField1CheckBox.Checked = ColumnGenericField1(0)
                ' Example: the record "True;False;Serial;3;2;1;;True" checks this box, leaves the
                ' required box unchecked, names the field Serial, shows the password panel with
                ' policy 2 and generator 1, and checks the encrypt box.
                GenericField1RequiredCheckBox.Checked = ColumnGenericField1(1)
                ' Label renders its Text as raw HTML, so the stored name is HTML-encoded here. The
                ' text box on the next line gets the raw value because TextBox encodes its own
                ' value when it renders. An empty name falls back to the default caption for this
                ' field number.
                If ColumnGenericField1(2) <> "" Then GenericField1Label.Text = HttpUtility.HtmlEncode(ColumnGenericField1(2)) Else GenericField1Label.Text = "Generic Field 1"
                ' The text box holds the raw stored name, which may be empty, while the label
                ' above may show the default caption instead.
                GenericField1Textbox.Text = ColumnGenericField1(2)
                ' The type is selected before the panels are chosen, so the list shows the stored
                ' code even when no panel matches it.
                GenField1FieldType.SelectedValue = ColumnGenericField1(3)
                ' All three option panels are hidden first, so a field type other than 3, 4 or 5
                ' shows none of them. This also stops a panel left visible by markup or an earlier
                ' call from staying on screen.
                PasswordField1Settings.Style("display") = "none"
                SelectField1Settings.Style("display") = "none"
                RadioField1Settings.Style("display") = "none"
                ' Type "3" is the only case that reads parts 4 and 5. The type is compared as
                ' text, so values such as " 3" or "03" match none of the three branches and leave
                ' all panels hidden.
                If ColumnGenericField1(3) = "3" Then
                    ' Inside each branch the other two panels are set to none again. This repeats
                    ' the reset above, so the branch leaves only its own panel visible.
                    PasswordField1Settings.Style("display") = "block"
                    SelectField1Settings.Style("display") = "none"
                    RadioField1Settings.Style("display") = "none"
                    ' These two selections are only set for password-type fields. For any other
                    ' type they keep their previous values.
                    GenField1PasswordStrengthPolicy.SelectedValue = ColumnGenericField1(4)
                    GenField1PasswordGenerator.SelectedValue = ColumnGenericField1(5)
                End If
                ' Types "4" and "5" both take their option list from part 6; only the panel and
                ' text box differ. For any other type the select and radio value boxes are not
                ' cleared and keep their earlier text.
                If ColumnGenericField1(3) = "4" Then
                    PasswordField1Settings.Style("display") = "none"
                    SelectField1Settings.Style("display") = "block"
                    RadioField1Settings.Style("display") = "none"
                    ' The option text is copied as stored. Example: part 6 "North,South" appears
                    ' as "North,South" in the select values box.
                    SelectField1Values.Text = ColumnGenericField1(6)
                End If
                If ColumnGenericField1(3) = "5" Then
                    PasswordField1Settings.Style("display") = "none"
                    SelectField1Settings.Style("display") = "none"
                    RadioField1Settings.Style("display") = "block"
                    ' Only the radio values box changes here, so the select values box keeps any
                    ' text it had before.
                    RadioField1Values.Text = ColumnGenericField1(6)
                End If
                ' The encrypt flag is applied for every field type, not only for password fields.
                GenericField1EncryptCheckBox.Checked = ColumnGenericField1(7)

                ' Fields 2 to 10 repeat the field 1 block with the same part positions. Any change
                ' to the record layout or the type codes has to be made in all ten blocks.
                GenericField2CheckBox.Checked = ColumnGenericField2(0)
                ' A failure in this field's record leaves field 1 and the fixed columns already
                ' set, and fields 3 to 10 unset.
                GenericField2RequiredCheckBox.Checked = ColumnGenericField2(1)
                ' Example: "True;True;;1;;;;False" has an empty part 2, so the label reads
                ' "Generic Field 2" and the text box below is emptied.
                If ColumnGenericField2(2) <> "" Then GenericField2Label.Text = HttpUtility.HtmlEncode(ColumnGenericField2(2)) Else GenericField2Label.Text = "Generic Field 2"
                GenericField2Textbox.Text = ColumnGenericField2(2)
                GenField2FieldType.SelectedValue = ColumnGenericField2(3)
                PasswordField2Settings.Style("display") = "none"
                SelectField2Settings.Style("display") = "none"
                RadioField2Settings.Style("display") = "none"
                ' Example: for the record above, type "1" matches none of the three tests, so the
                ' three panels stay hidden after the reset.
                If ColumnGenericField2(3) = "3" Then
                    PasswordField2Settings.Style("display") = "block"
                    SelectField2Settings.Style("display") = "none"
                    RadioField2Settings.Style("display") = "none"
                    GenField2PasswordStrengthPolicy.SelectedValue = ColumnGenericField2(4)
                    GenField2PasswordGenerator.SelectedValue = ColumnGenericField2(5)
                End If
                If ColumnGenericField2(3) = "4" Then
                    PasswordField2Settings.Style("display") = "none"
                    SelectField2Settings.Style("display") = "block"
                    RadioField2Settings.Style("display") = "none"
                    SelectField2Values.Text = ColumnGenericField2(6)
                End If
                If ColumnGenericField2(3) = "5" Then
                    PasswordField2Settings.Style("display") = "none"
                    SelectField2Settings.Style("display") = "none"
                    RadioField2Settings.Style("display") = "block"
                    RadioField2Values.Text = ColumnGenericField2(6)
                End If
                GenericField2EncryptCheckBox.Checked = ColumnGenericField2(7)

                GenericField3CheckBox.Checked = ColumnGenericField3(0)
                GenericField3RequiredCheckBox.Checked = ColumnGenericField3(1)
                ' Example: the name R&D is stored in the label as R&amp;D, so the page shows R&D,
                ' while the text box gets R&D unchanged.
                If ColumnGenericField3(2) <> "" Then GenericField3Label.Text = HttpUtility.HtmlEncode(ColumnGenericField3(2)) Else GenericField3Label.Text = "Generic Field 3"
                GenericField3Textbox.Text = ColumnGenericField3(2)
                GenField3FieldType.SelectedValue = ColumnGenericField3(3)
                PasswordField3Settings.Style("display") = "none"
                SelectField3Settings.Style("display") = "none"
                RadioField3Settings.Style("display") = "none"
                ' Example: "True;False;Root Password;3;4;2;;True" selects policy 4 and generator 2
                ' and shows only the password panel.
                If ColumnGenericField3(3) = "3" Then
                    PasswordField3Settings.Style("display") = "block"
                    SelectField3Settings.Style("display") = "none"
                    RadioField3Settings.Style("display") = "none"
                    GenField3PasswordStrengthPolicy.SelectedValue = ColumnGenericField3(4)
                    ' The generator value is read from part 5 only in this branch, so an empty
                    ' part 5 is passed through here as an empty selected value.
                    GenField3PasswordGenerator.SelectedValue = ColumnGenericField3(5)
                End If
                If ColumnGenericField3(3) = "4" Then
                    PasswordField3Settings.Style("display") = "none"
                    SelectField3Settings.Style("display") = "block"
                    RadioField3Settings.Style("display") = "none"
                    SelectField3Values.Text = ColumnGenericField3(6)
                End If
                If ColumnGenericField3(3) = "5" Then
                    PasswordField3Settings.Style("display") = "none"
                    SelectField3Settings.Style("display") = "none"
                    RadioField3Settings.Style("display") = "block"
                    RadioField3Values.Text = ColumnGenericField3(6)
                End If
                GenericField3EncryptCheckBox.Checked = ColumnGenericField3(7)

                GenericField4CheckBox.Checked = ColumnGenericField4(0)
                GenericField4RequiredCheckBox.Checked = ColumnGenericField4(1)
                If ColumnGenericField4(2) <> "" Then GenericField4Label.Text = HttpUtility.HtmlEncode(ColumnGenericField4(2)) Else GenericField4Label.Text = "Generic Field 4"
                GenericField4Textbox.Text = ColumnGenericField4(2)
                ' The three If tests are separate rather than ElseIf, but the type is one string,
                ' so at most one of them can match.
                GenField4FieldType.SelectedValue = ColumnGenericField4(3)
                PasswordField4Settings.Style("display") = "none"
                SelectField4Settings.Style("display") = "none"
                RadioField4Settings.Style("display") = "none"
                If ColumnGenericField4(3) = "3" Then
                    PasswordField4Settings.Style("display") = "block"
                    SelectField4Settings.Style("display") = "none"
                    RadioField4Settings.Style("display") = "none"
                    GenField4PasswordStrengthPolicy.SelectedValue = ColumnGenericField4(4)
                    GenField4PasswordGenerator.SelectedValue = ColumnGenericField4(5)
                End If
                ' Example: "True;False;Tier;4;;;Gold,Silver;False" shows the select panel and puts
                ' "Gold,Silver" in the select values box.
                If ColumnGenericField4(3) = "4" Then
                    PasswordField4Settings.Style("display") = "none"
                    SelectField4Settings.Style("display") = "block"
                    RadioField4Settings.Style("display") = "none"
                    ' Parts 4 and 5 are empty in that record, and they are not read here, so the
                    ' password policy and generator keep what they showed before.
                    SelectField4Values.Text = ColumnGenericField4(6)
                End If
                If ColumnGenericField4(3) = "5" Then
                    PasswordField4Settings.Style("display") = "none"
                    SelectField4Settings.Style("display") = "none"
                    RadioField4Settings.Style("display") = "block"
                    RadioField4Values.Text = ColumnGenericField4(6)
                End If
                GenericField4EncryptCheckBox.Checked = ColumnGenericField4(7)

                GenericField5CheckBox.Checked = ColumnGenericField5(0)
                GenericField5RequiredCheckBox.Checked = ColumnGenericField5(1)
                If ColumnGenericField5(2) <> "" Then GenericField5Label.Text = HttpUtility.HtmlEncode(ColumnGenericField5(2)) Else GenericField5Label.Text = "Generic Field 5"
                GenericField5Textbox.Text = ColumnGenericField5(2)
                GenField5FieldType.SelectedValue = ColumnGenericField5(3)
                PasswordField5Settings.Style("display") = "none"
                SelectField5Settings.Style("display") = "none"
                RadioField5Settings.Style("display") = "none"
                If ColumnGenericField5(3) = "3" Then
                    PasswordField5Settings.Style("display") = "block"
                    SelectField5Settings.Style("display") = "none"
                    RadioField5Settings.Style("display") = "none"
                    GenField5PasswordStrengthPolicy.SelectedValue = ColumnGenericField5(4)
                    GenField5PasswordGenerator.SelectedValue = ColumnGenericField5(5)
                End If
                If ColumnGenericField5(3) = "4" Then
                    PasswordField5Settings.Style("display") = "none"
                    SelectField5Settings.Style("display") = "block"
                    RadioField5Settings.Style("display") = "none"
                    SelectField5Values.Text = ColumnGenericField5(6)
                End If
                ' Example: "False;False;Approved;5;;;Yes,No;False" hides the field, shows the
                ' radio panel and puts "Yes,No" in the radio values box.
                If ColumnGenericField5(3) = "5" Then
                    PasswordField5Settings.Style("display") = "none"
                    SelectField5Settings.Style("display") = "none"
                    RadioField5Settings.Style("display") = "block"
                    ' The select values box of this field is not cleared, so text from an earlier
                    ' call or from the markup stays in the hidden select panel.
                    RadioField5Values.Text = ColumnGenericField5(6)
                End If
                GenericField5EncryptCheckBox.Checked = ColumnGenericField5(7)

                GenericField6CheckBox.Checked = ColumnGenericField6(0)
                GenericField6RequiredCheckBox.Checked = ColumnGenericField6(1)
                If ColumnGenericField6(2) <> "" Then GenericField6Label.Text = HttpUtility.HtmlEncode(ColumnGenericField6(2)) Else GenericField6Label.Text = "Generic Field 6"
                GenericField6Textbox.Text = ColumnGenericField6(2)
                GenField6FieldType.SelectedValue = ColumnGenericField6(3)
                PasswordField6Settings.Style("display") = "none"
                SelectField6Settings.Style("display") = "none"
                RadioField6Settings.Style("display") = "none"
                ' Example: "True;False;Code;4;2;1;A,B;False" has policy and generator parts, but
                ' type 4 skips this branch, so those selections do not change.
                If ColumnGenericField6(3) = "3" Then
                    PasswordField6Settings.Style("display") = "block"
                    SelectField6Settings.Style("display") = "none"
                    RadioField6Settings.Style("display") = "none"
                    GenField6PasswordStrengthPolicy.SelectedValue = ColumnGenericField6(4)
                    GenField6PasswordGenerator.SelectedValue = ColumnGenericField6(5)
                End If
                If ColumnGenericField6(3) = "4" Then
                    PasswordField6Settings.Style("display") = "none"
                    SelectField6Settings.Style("display") = "block"
                    RadioField6Settings.Style("display") = "none"
                    ' In the record above, part 6 "A,B" is the only option text applied.
                    SelectField6Values.Text = ColumnGenericField6(6)
                End If
                If ColumnGenericField6(3) = "5" Then
                    PasswordField6Settings.Style("display") = "none"
                    SelectField6Settings.Style("display") = "none"
                    RadioField6Settings.Style("display") = "block"
                    RadioField6Values.Text = ColumnGenericField6(6)
                End If
                ' Parts 0 to 7 are all read, so a record such as "True;False;Code;4;2;1;A,B" with
                ' seven parts fails here, after the panels and values above are already set.
                GenericField6EncryptCheckBox.Checked = ColumnGenericField6(7)

                GenericField7CheckBox.Checked = ColumnGenericField7(0)
                GenericField7RequiredCheckBox.Checked = ColumnGenericField7(1)
                ' The fallback caption is a literal in each block, so a copied block needs its
                ' caption number changed along with its control names.
                If ColumnGenericField7(2) <> "" Then GenericField7Label.Text = HttpUtility.HtmlEncode(ColumnGenericField7(2)) Else GenericField7Label.Text = "Generic Field 7"
                GenericField7Textbox.Text = ColumnGenericField7(2)
                GenField7FieldType.SelectedValue = ColumnGenericField7(3)
                PasswordField7Settings.Style("display") = "none"
                SelectField7Settings.Style("display") = "none"
                RadioField7Settings.Style("display") = "none"
                ' The comparison is ordinal text, so only the single character "3" matches.
                If ColumnGenericField7(3) = "3" Then
                    PasswordField7Settings.Style("display") = "block"
                    SelectField7Settings.Style("display") = "none"
                    RadioField7Settings.Style("display") = "none"
                    GenField7PasswordStrengthPolicy.SelectedValue = ColumnGenericField7(4)
                    GenField7PasswordGenerator.SelectedValue = ColumnGenericField7(5)
                End If
                If ColumnGenericField7(3) = "4" Then
                    PasswordField7Settings.Style("display") = "none"
                    SelectField7Settings.Style("display") = "block"
                    RadioField7Settings.Style("display") = "none"
                    SelectField7Values.Text = ColumnGenericField7(6)
                End If
                If ColumnGenericField7(3) = "5" Then
                    PasswordField7Settings.Style("display") = "none"
                    SelectField7Settings.Style("display") = "none"
                    RadioField7Settings.Style("display") = "block"
                    RadioField7Values.Text = ColumnGenericField7(6)
                End If
                ' Example: "True;False;A;1;;;;False;extra" splits into nine parts. Part 8 is never
                ' read, so extra trailing parts are ignored.
                GenericField7EncryptCheckBox.Checked = ColumnGenericField7(7)

                GenericField8CheckBox.Checked = ColumnGenericField8(0)
                GenericField8RequiredCheckBox.Checked = ColumnGenericField8(1)
                ' A name made only of spaces is not "", so it is encoded and shown as it is
                ' instead of falling back to "Generic Field 8".
                If ColumnGenericField8(2) <> "" Then GenericField8Label.Text = HttpUtility.HtmlEncode(ColumnGenericField8(2)) Else GenericField8Label.Text = "Generic Field 8"
                GenericField8Textbox.Text = ColumnGenericField8(2)
                GenField8FieldType.SelectedValue = ColumnGenericField8(3)
                PasswordField8Settings.Style("display") = "none"
                SelectField8Settings.Style("display") = "none"
                RadioField8Settings.Style("display") = "none"
                If ColumnGenericField8(3) = "3" Then
                    PasswordField8Settings.Style("display") = "block"
                    SelectField8Settings.Style("display") = "none"
                    RadioField8Settings.Style("display") = "none"
                    GenField8PasswordStrengthPolicy.SelectedValue = ColumnGenericField8(4)
                    GenField8PasswordGenerator.SelectedValue = ColumnGenericField8(5)
                End If
                ' A type-4 record with an empty part 6 sets the select values box to an empty
                ' string, clearing any earlier text.
                If ColumnGenericField8(3) = "4" Then
                    PasswordField8Settings.Style("display") = "none"
                    SelectField8Settings.Style("display") = "block"
                    RadioField8Settings.Style("display") = "none"
                    SelectField8Values.Text = ColumnGenericField8(6)
                End If
                If ColumnGenericField8(3) = "5" Then
                    PasswordField8Settings.Style("display") = "none"
                    SelectField8Settings.Style("display") = "none"
                    RadioField8Settings.Style("display") = "block"
                    RadioField8Values.Text = ColumnGenericField8(6)
                End If
                ' The encrypt flag uses the same implicit Boolean conversion as the shown and
                ' required flags.
                GenericField8EncryptCheckBox.Checked = ColumnGenericField8(7)

                GenericField9CheckBox.Checked = ColumnGenericField9(0)
                GenericField9RequiredCheckBox.Checked = ColumnGenericField9(1)
                ' The label and text box both come from part 2, so a field switched off by part 0
                ' still shows its stored name.
                If ColumnGenericField9(2) <> "" Then GenericField9Label.Text = HttpUtility.HtmlEncode(ColumnGenericField9(2)) Else GenericField9Label.Text = "Generic Field 9"
                GenericField9Textbox.Text = ColumnGenericField9(2)
                GenField9FieldType.SelectedValue = ColumnGenericField9(3)
                PasswordField9Settings.Style("display") = "none"
                SelectField9Settings.Style("display") = "none"
                RadioField9Settings.Style("display") = "none"
                If ColumnGenericField9(3) = "3" Then
                    PasswordField9Settings.Style("display") = "block"
                    SelectField9Settings.Style("display") = "none"
                    RadioField9Settings.Style("display") = "none"
                    GenField9PasswordStrengthPolicy.SelectedValue = ColumnGenericField9(4)
                    GenField9PasswordGenerator.SelectedValue = ColumnGenericField9(5)
                End If
                ' Types "4" and "5" read the same part 6, so changing a field between select and
                ' radio keeps the stored option text.
                If ColumnGenericField9(3) = "4" Then
                    PasswordField9Settings.Style("display") = "none"
                    SelectField9Settings.Style("display") = "block"
                    RadioField9Settings.Style("display") = "none"
                    SelectField9Values.Text = ColumnGenericField9(6)
                End If
                If ColumnGenericField9(3) = "5" Then
                    PasswordField9Settings.Style("display") = "none"
                    SelectField9Settings.Style("display") = "none"
                    RadioField9Settings.Style("display") = "block"
                    RadioField9Values.Text = ColumnGenericField9(6)
                End If
                ' This is the last control set before field 10, so a failure in field 10's record
                ' leaves fields 1 to 9 fully applied.
                GenericField9EncryptCheckBox.Checked = ColumnGenericField9(7)

                GenericField10CheckBox.Checked = ColumnGenericField10(0)
                GenericField10RequiredCheckBox.Checked = ColumnGenericField10(1)
                ' Example: "True;True;;5;;;Yes,No;False" gives the caption "Generic Field 10" and
                ' shows the radio panel with "Yes,No".
                If ColumnGenericField10(2) <> "" Then GenericField10Label.Text = HttpUtility.HtmlEncode(ColumnGenericField10(2)) Else GenericField10Label.Text = "Generic Field 10"
                GenericField10Textbox.Text = ColumnGenericField10(2)
                GenField10FieldType.SelectedValue = ColumnGenericField10(3)
                PasswordField10Settings.Style("display") = "none"
                SelectField10Settings.Style("display") = "none"
                RadioField10Settings.Style("display") = "none"
                If ColumnGenericField10(3) = "3" Then
                    PasswordField10Settings.Style("display") = "block"
                    SelectField10Settings.Style("display") = "none"
                    RadioField10Settings.Style("display") = "none"
                    GenField10PasswordStrengthPolicy.SelectedValue = ColumnGenericField10(4)
                    GenField10PasswordGenerator.SelectedValue = ColumnGenericField10(5)
                End If
                If ColumnGenericField10(3) = "4" Then
                    PasswordField10Settings.Style("display") = "none"
                    SelectField10Settings.Style("display") = "block"
                    RadioField10Settings.Style("display") = "none"
                    SelectField10Values.Text = ColumnGenericField10(6)
                End If
                If ColumnGenericField10(3) = "5" Then
                    PasswordField10Settings.Style("display") = "none"
                    SelectField10Settings.Style("display") = "none"
                    RadioField10Settings.Style("display") = "block"
                    ' Field 10 is the last block of the pass. If another row follows, the next
                    ' pass overwrites every control set above.
                    RadioField10Values.Text = ColumnGenericField10(6)
                End If
                ' After this line the pass over the row is complete. For a single row, the method
                ' goes straight on to dispose the table.
                GenericField10EncryptCheckBox.Checked = ColumnGenericField10(7)

            Next
        End If

        ' Disposed only after the loop, once every value has been written to the controls. An
        ' exception above skips this call.
        dt.Dispose()

    End Sub

End Class
