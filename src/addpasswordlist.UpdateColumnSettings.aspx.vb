' Fills two template drop-downs on a password list page and turns the column options chosen on the
' form into stored settings strings. Populate_PasswordListTemplates_Combo reads a session flag to
' choose between querying every template and querying only those for the current user. It then
' adds one item per template to each of the CopyTemplate and CopyPermissionsTemplate combo boxes
' and sorts both. UpdatePasswordListColumnSettings reads eight standard column control pairs and
' ten numbered generic field control groups, turns each into a semicolon-separated string, and
' passes all eighteen strings with the list ID to PasswordList.UpdatePasswordListColumnsSettings.
' The Save and Save-and-add buttons both call SavePasswordList and differ only in the mode string
' they pass.
Imports System.Net.Mail
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web
Imports System.Data.SqlClient
Imports System.Data
Imports System.Web.Security.AntiXss
Imports Passwordstate

Partial Class passwords_Shared_addpasswordlist
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Reads from the session, queries templates, and fills both copy combo boxes with the same
    ''' rows, so each box ends up listing the same templates.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()
        Dim dt As DataTable
        ' The session value is compared late-bound as an Object against the string "True". A
        ' missing value compares as an empty string, so it falls to the per-user branch, and only
        ' the exact text "True" selects the query for all templates.
        If HttpContext.Current.Session("ShowAllTemplates") = "True" Then
            Dim pArray(0) As String
            pArray(0) = ""
            ' The all-templates query takes a one-element argument array, while the per-user query
            ' below takes two elements with the current UserID in the second slot.
            dt = PasswordListTemplate.QueryAllPasswordListTemplates(pArray)
        Else
            Dim pArray(1) As String
            pArray(0) = ""
            ' Session("UserID") is placed into a String slot, so whatever is stored there is
            ' converted to text before the query sees it.
            pArray(1) = Session("UserID")
            dt = PasswordListTemplate.QueryPasswordListTemplates(pArray)
        End If

        ' Insertion position for the next template. It starts at 1 so that the item already at
        ' index 0 of each combo box stays ahead of the inserted templates until the sort below.
        Dim i As Integer = 1
        For Each dr As DataRow In dt.Rows
            ' Two separate items are built from the same row because a single RadComboBoxItem
            ' object can't belong to two combo boxes at once. Item1 goes to CopyTemplate and Item2
            ' to CopyPermissionsTemplate.
            Dim Item1 As New RadComboBoxItem()
            Item1.Text = dr("PasswordList")
            Item1.Value = dr("PasswordListTemplateID")
            Item1.ToolTip = dr("Description")

            ' ToString turns a database null into an empty string, so both a null and a blank
            ' image name fall back to the default key bullet image.
            If dr("ImageFileName").ToString() = "" Then
                Item1.ImageUrl = "~/images/bullet_key.png"
            Else
                ' A named image is looked up under the LookupImages folder. For example, a value
                ' of "server.png" gives "/images/LookupImages/server.png".
                Item1.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString()
            End If

            Dim Item2 As New RadComboBoxItem()
            Item2.Text = dr("PasswordList")
            Item2.Value = dr("PasswordListTemplateID")
            Item2.ToolTip = dr("Description")

            If dr("ImageFileName").ToString() = "" Then
                Item2.ImageUrl = "~/images/bullet_key.png"
            Else
                Item2.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString()
            End If

            CopyTemplate.Items.Insert(i, Item1)
            CopyPermissionsTemplate.Items.Insert(i, Item2)
            ' The index grows by one per row, so the templates keep query order at positions 1, 2,
            ' 3 and onward until the sort runs.
            i = i + 1
        Next

        ' re-sort the templates alphabetically
        CopyTemplate.DataBind()
        ' Sorting runs after every item has been inserted, so the final order comes from item text
        ' rather than from the order the query returned.
        CopyTemplate.SortItems()

        CopyPermissionsTemplate.DataBind()
        CopyPermissionsTemplate.SortItems()
    End Sub

    ''' <summary>
    ''' Builds one settings string per column from the current state of the form controls. Only
    ''' PasswordListID comes from the caller. Standard columns store just a visible flag and a
    ''' required flag. Generic fields also store a display name, field type, policy, generator, an
    ''' optional value list and an encrypt flag.
    ''' </summary>
    Sub UpdatePasswordListColumnSettings(ByVal PasswordListID As String)
        ' This name is shared by all ten generic field blocks. Each block assigns it in both
        ' branches of its If before using it, so no value carries over from one field to the next.
        Dim genericFieldName As String = ""
        Dim genericField1Settings As String
        Dim genericField2Settings As String
        Dim genericField3Settings As String
        Dim genericField4Settings As String
        Dim genericField5Settings As String
        Dim genericField6Settings As String
        Dim genericField7Settings As String
        Dim genericField8Settings As String
        Dim genericField9Settings As String
        Dim genericField10Settings As String

        ' Booleans concatenated with & become "True" or "False". For example, a visible but not
        ' required user name column gives "True;False;;;;;": two flags followed by five empty
        ' slots.
        Dim userNameColumnSettings As String = UserNameCheckBox.Checked & ";" & UserNameRequiredCheckBox.Checked & ";;;;;"
        Dim descriptionColumnSettings As String = DescriptionCheckBox.Checked & ";" & DescriptionRequiredCheckBox.Checked & ";;;;;"
        Dim accountTypeColumnSettings As String = AccountTypeCheckBox.Checked & ";" & AccountTypeRequiredCheckBox.Checked & ";;;;;"
        Dim urlColumnSettings As String = URLCheckBox.Checked & ";" & URLRequiredCheckBox.Checked & ";;;;;"
        Dim passwordColumnSettings As String = PasswordCheckBox.Checked & ";" & PasswordRequiredCheckBox.Checked & ";;;;;"
        Dim passwordStrengthColumnSettings As String = PasswordStrengthCheckBox.Checked & ";" & PasswordStrengthRequiredCheckBox.Checked & ";;;;;"
        Dim expiryDateColumnSettings As String = ExpiryDateCheckBox.Checked & ";" & ExpiryDateRequiredCheckBox.Checked & ";;;;;"
        ' Notes is the last of the eight standard columns. All eight use the same two-flag layout
        ' with trailing empty slots.
        Dim notesColumnSettings As String = NotesCheckBox.Checked & ";" & NotesRequiredCheckBox.Checked & ";;;;;"

        ' Generic Field 1
        If GenericField1Textbox.Text = "Generic Field 1" Then
            ' If the textbox still holds the default label "Generic Field 1", the name is stored
            ' as empty rather than saving the label as a custom name.
            genericFieldName = ""
        Else
            genericFieldName = GenericField1Textbox.Text
        End If

        ' The order here is visible;required;name;type;policy;generator; and it ends with a
        ' separator. That separator leaves the value-list slot open for the branch below, and the
        ' encrypt flag follows after it.
        genericField1Settings = GenericField1CheckBox.Checked & ";" & GenericField1RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField1FieldType.SelectedValue & ";" & GenField1PasswordStrengthPolicy.SelectedValue & ";" & GenField1PasswordGenerator.SelectedValue & ";"

        ' Only field types "4" and "5" store a value list, taken from the Select and Radio
        ' textboxes respectively. For any other type, the value slot stays empty and the string
        ' goes straight on to the encrypt flag.
        If GenField1FieldType.SelectedValue = "4" Then
            If SelectField1Values.Text <> "" Then
                ' The comma-separated entry is split, each piece is trimmed, and the pieces are
                ' rejoined with commas. For example, "Red , Green,Blue " becomes "Red,Green,Blue".
                Dim fields() As String = SelectField1Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next

                ' TrimEnd removes every trailing comma, including those left by empty entries at
                ' the end. So "a, b, ," becomes "a,b". Empty entries at the start or in the middle
                ' stay, so " ,a" is stored as ",a".
                trimmedField = trimmedField.TrimEnd(","c)
                ' This appends only the value list. No separator is added here, because the header
                ' string already ends with one.
                genericField1Settings = genericField1Settings & trimmedField
            End If

        ElseIf GenField1FieldType.SelectedValue = "5" Then
            ' This is the radio-button counterpart of the select-list branch. It uses the same
            ' trim-and-rejoin steps on RadioField1Values, and an empty textbox leaves the slot
            ' empty.
            If RadioField1Values.Text <> "" Then
                Dim fields() As String = RadioField1Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField1Settings = genericField1Settings & trimmedField
            End If
        End If

        ' This closes the string with the encrypt flag. For example, a visible, required field
        ' named "Port" of type "4", with policy P, generator G, values "80, 443" and no
        ' encryption, gives "True;True;Port;4;P;G;80,443;False".
        genericField1Settings = genericField1Settings & ";" & GenericField1EncryptCheckBox.Checked

        ' Generic Field 2
        If GenericField2Textbox.Text = "Generic Field 2" Then
            ' Generic fields 2 to 10 repeat field 1's steps with their own numbered controls. Each
            ' block compares its textbox against its own default label, so "Generic Field 2" here.
            genericFieldName = ""
        Else
            genericFieldName = GenericField2Textbox.Text
        End If

        ' Field 2's settings use the same eight-slot layout as field 1, so the stored strings read
        ' the same way for every generic field.
        genericField2Settings = GenericField2CheckBox.Checked & ";" & GenericField2RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField2FieldType.SelectedValue & ";" & GenField2PasswordStrengthPolicy.SelectedValue & ";" & GenField2PasswordGenerator.SelectedValue & ";"

        If GenField2FieldType.SelectedValue = "4" Then
            If SelectField2Values.Text <> "" Then
                Dim fields() As String = SelectField2Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField2Settings = genericField2Settings & trimmedField
            End If
        ElseIf GenField2FieldType.SelectedValue = "5" Then
            If RadioField2Values.Text <> "" Then
                Dim fields() As String = RadioField2Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField2Settings = genericField2Settings & trimmedField
            End If
        End If

        genericField2Settings = genericField2Settings & ";" & GenericField2EncryptCheckBox.Checked

        ' Generic Field 3
        If GenericField3Textbox.Text = "Generic Field 3" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField3Textbox.Text
        End If

        ' Field 3 is built the same way. A field whose visible box is unchecked still has its
        ' name, type and values saved alongside the "False" flag.
        genericField3Settings = GenericField3CheckBox.Checked & ";" & GenericField3RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField3FieldType.SelectedValue & ";" & GenField3PasswordStrengthPolicy.SelectedValue & ";" & GenField3PasswordGenerator.SelectedValue & ";"

        If GenField3FieldType.SelectedValue = "4" Then
            If SelectField3Values.Text <> "" Then
                Dim fields() As String = SelectField3Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField3Settings = genericField3Settings & trimmedField
            End If
        ElseIf GenField3FieldType.SelectedValue = "5" Then
            If RadioField3Values.Text <> "" Then
                Dim fields() As String = RadioField3Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField3Settings = genericField3Settings & trimmedField
            End If
        End If

        genericField3Settings = genericField3Settings & ";" & GenericField3EncryptCheckBox.Checked

        ' Generic Field 4
        If GenericField4Textbox.Text = "Generic Field 4" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField4Textbox.Text
        End If

        genericField4Settings = GenericField4CheckBox.Checked & ";" & GenericField4RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField4FieldType.SelectedValue & ";" & GenField4PasswordStrengthPolicy.SelectedValue & ";" & GenField4PasswordGenerator.SelectedValue & ";"

        If GenField4FieldType.SelectedValue = "4" Then
            If SelectField4Values.Text <> "" Then
                Dim fields() As String = SelectField4Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField4Settings = genericField4Settings & trimmedField
            End If
        ElseIf GenField4FieldType.SelectedValue = "5" Then
            If RadioField4Values.Text <> "" Then
                Dim fields() As String = RadioField4Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField4Settings = genericField4Settings & trimmedField
            End If
        End If

        genericField4Settings = genericField4Settings & ";" & GenericField4EncryptCheckBox.Checked

        ' Generic Field 5
        If GenericField5Textbox.Text = "Generic Field 5" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField5Textbox.Text
        End If

        genericField5Settings = GenericField5CheckBox.Checked & ";" & GenericField5RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField5FieldType.SelectedValue & ";" & GenField5PasswordStrengthPolicy.SelectedValue & ";" & GenField5PasswordGenerator.SelectedValue & ";"

        If GenField5FieldType.SelectedValue = "4" Then
            If SelectField5Values.Text <> "" Then
                Dim fields() As String = SelectField5Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField5Settings = genericField5Settings & trimmedField
            End If
        ElseIf GenField5FieldType.SelectedValue = "5" Then
            If RadioField5Values.Text <> "" Then
                Dim fields() As String = RadioField5Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField5Settings = genericField5Settings & trimmedField
            End If
        End If

        genericField5Settings = genericField5Settings & ";" & GenericField5EncryptCheckBox.Checked

        ' Generic Field 6
        If GenericField6Textbox.Text = "Generic Field 6" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField6Textbox.Text
        End If

        genericField6Settings = GenericField6CheckBox.Checked & ";" & GenericField6RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField6FieldType.SelectedValue & ";" & GenField6PasswordStrengthPolicy.SelectedValue & ";" & GenField6PasswordGenerator.SelectedValue & ";"

        ' For field 6, as for every generic field, types other than "4" and "5" ignore whatever
        ' text is in the Select and Radio value boxes.
        If GenField6FieldType.SelectedValue = "4" Then
            If SelectField6Values.Text <> "" Then
                Dim fields() As String = SelectField6Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField6Settings = genericField6Settings & trimmedField
            End If
        ElseIf GenField6FieldType.SelectedValue = "5" Then
            If RadioField6Values.Text <> "" Then
                Dim fields() As String = RadioField6Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField6Settings = genericField6Settings & trimmedField
            End If
        End If

        genericField6Settings = genericField6Settings & ";" & GenericField6EncryptCheckBox.Checked

        ' Generic Field 7
        If GenericField7Textbox.Text = "Generic Field 7" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField7Textbox.Text
        End If

        genericField7Settings = GenericField7CheckBox.Checked & ";" & GenericField7RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField7FieldType.SelectedValue & ";" & GenField7PasswordStrengthPolicy.SelectedValue & ";" & GenField7PasswordGenerator.SelectedValue & ";"

        If GenField7FieldType.SelectedValue = "4" Then
            If SelectField7Values.Text <> "" Then
                Dim fields() As String = SelectField7Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField7Settings = genericField7Settings & trimmedField
            End If
        ElseIf GenField7FieldType.SelectedValue = "5" Then
            If RadioField7Values.Text <> "" Then
                Dim fields() As String = RadioField7Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField7Settings = genericField7Settings & trimmedField
            End If
        End If

        genericField7Settings = genericField7Settings & ";" & GenericField7EncryptCheckBox.Checked

        ' Generic Field 8
        If GenericField8Textbox.Text = "Generic Field 8" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField8Textbox.Text
        End If

        genericField8Settings = GenericField8CheckBox.Checked & ";" & GenericField8RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField8FieldType.SelectedValue & ";" & GenField8PasswordStrengthPolicy.SelectedValue & ";" & GenField8PasswordGenerator.SelectedValue & ";"

        If GenField8FieldType.SelectedValue = "4" Then
            If SelectField8Values.Text <> "" Then
                Dim fields() As String = SelectField8Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField8Settings = genericField8Settings & trimmedField
            End If
        ElseIf GenField8FieldType.SelectedValue = "5" Then
            If RadioField8Values.Text <> "" Then
                Dim fields() As String = RadioField8Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField8Settings = genericField8Settings & trimmedField
            End If
        End If

        genericField8Settings = genericField8Settings & ";" & GenericField8EncryptCheckBox.Checked

        ' Generic Field 9
        If GenericField9Textbox.Text = "Generic Field 9" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField9Textbox.Text
        End If

        genericField9Settings = GenericField9CheckBox.Checked & ";" & GenericField9RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField9FieldType.SelectedValue & ";" & GenField9PasswordStrengthPolicy.SelectedValue & ";" & GenField9PasswordGenerator.SelectedValue & ";"

        If GenField9FieldType.SelectedValue = "4" Then
            If SelectField9Values.Text <> "" Then
                Dim fields() As String = SelectField9Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField9Settings = genericField9Settings & trimmedField
            End If
        ElseIf GenField9FieldType.SelectedValue = "5" Then
            If RadioField9Values.Text <> "" Then
                Dim fields() As String = RadioField9Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField9Settings = genericField9Settings & trimmedField
            End If
        End If

        genericField9Settings = genericField9Settings & ";" & GenericField9EncryptCheckBox.Checked

        ' Generic Field 10
        If GenericField10Textbox.Text = "Generic Field 10" Then
            genericFieldName = ""
        Else
            genericFieldName = GenericField10Textbox.Text
        End If

        ' Field 10's default label is "Generic Field 10", so the default-text comparison is an
        ' exact match on the whole string, including the two-digit number.
        genericField10Settings = GenericField10CheckBox.Checked & ";" & GenericField10RequiredCheckBox.Checked & ";" & genericFieldName & ";" & GenField10FieldType.SelectedValue & ";" & GenField10PasswordStrengthPolicy.SelectedValue & ";" & GenField10PasswordGenerator.SelectedValue & ";"

        If GenField10FieldType.SelectedValue = "4" Then
            If SelectField10Values.Text <> "" Then
                Dim fields() As String = SelectField10Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField10Settings = genericField10Settings & trimmedField
            End If
        ElseIf GenField10FieldType.SelectedValue = "5" Then
            If RadioField10Values.Text <> "" Then
                Dim fields() As String = RadioField10Values.Text.Split(","c)
                Dim trimmedField As String = ""
                For Each field As String In fields
                    trimmedField = trimmedField & field.Trim() & ","
                Next
                trimmedField = trimmedField.TrimEnd(","c)
                genericField10Settings = genericField10Settings & trimmedField
            End If
        End If

        ' Field 10 is finished last. This completes all eighteen strings before the single update
        ' call.
        genericField10Settings = genericField10Settings & ";" & GenericField10EncryptCheckBox.Checked

        ' CInt converts the ID string and throws if it isn't a valid integer. In that case nothing
        ' is saved, since the strings are only built in memory up to this point. The arguments are
        ' positional: the eight standard columns first, then generic fields 1 to 10 in order, so
        ' reordering them would store settings against the wrong columns.
        Passwordstate.PasswordList.UpdatePasswordListColumnsSettings(CInt(PasswordListID), userNameColumnSettings, descriptionColumnSettings, accountTypeColumnSettings, urlColumnSettings, passwordColumnSettings, passwordStrengthColumnSettings, expiryDateColumnSettings, notesColumnSettings, genericField1Settings, genericField2Settings, genericField3Settings, genericField4Settings, genericField5Settings, genericField6Settings, genericField7Settings, genericField8Settings, genericField9Settings, genericField10Settings)

    End Sub

    ''' <summary>
    ''' Calls SavePasswordList with the mode "Save". The handler itself does no other work.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        SavePasswordList("Save")
    End Sub

    ''' <summary>
    ''' Calls SavePasswordList with the mode "SaveAddAnother". This mode string is the only
    ''' difference from the plain Save handler.
    ''' </summary>
    Protected Sub SaveAddButton_Click(sender As Object, e As EventArgs) Handles SaveAddButton.Click
        SavePasswordList("SaveAddAnother")
    End Sub

End Class
