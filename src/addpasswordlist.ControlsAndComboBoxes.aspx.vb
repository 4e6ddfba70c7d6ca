' Builds the option controls for a page that adds a password list. QuerySites writes the parent
' site's name into a label. QueryPasswordStrengthPolicies and QueryPasswordGenerators each run one
' query and pass the same table to FillRadComboBox, once for the main combo and once for each of
' ten generic-field combos. Populate_PasswordList_Combos fills the two copy-from combos with
' existing password lists. DisabledControls and EnableControls switch the same set of controls off
' and on. Several session values steer the result: ParentSiteID, AllowImageChangeLinkingTemplate,
' PreventPersonalGenerator, PreventGeneratorChange and DefaultPasswordGenerator. Nothing here
' clears a combo's Items before adding to it, so each fill method adds its entries again every
' time it runs.
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Scans every returned site row and copies the location name of the row whose SiteID equals
    ''' Session("ParentSiteID") into the SiteLocation label.
    ''' </summary>
    Sub QuerySites()
        ' Populate Site Location dropdowns
        Dim siteIDArray(0) As String
        ' The lookup is given a one-element array holding an empty string rather than a specific
        ' site ID, and every row it returns is then checked against the session value below.
        siteIDArray(0) = ""
        Dim SitesDT As DataTable = Passwordstate.SiteLocation.QuerySiteLocations(siteIDArray)

        For Each Row As DataRow In SitesDT.Rows
            ' The loop never exits early. If several rows match, the last one's name is shown. If
            ' none match, the label keeps whatever text it already had.
            If Session("ParentSiteID") = Row("SiteID").ToString() Then
                ' The name is HTML-encoded before it goes into Text, so markup characters in a
                ' site name are shown as text and not rendered as HTML.
                SiteLocation.Text = HttpUtility.HtmlEncode(Row("SiteLocation").ToString())
            End If
        Next

        ' The table is only needed for the loop above, so it is disposed as soon as the label is
        ' set.
        SitesDT.Dispose()

    End Sub

    ''' <summary>
    ''' Makes the page's settings read-only. Every control listed here must also appear in
    ''' EnableControls, or it cannot be switched back on.
    ''' </summary>
    Sub DisabledControls()

        ' The image combo is the only conditional control. It is disabled only when the session
        ' flag equals False; otherwise it keeps its current Enabled state.
        If Session("AllowImageChangeLinkingTemplate") = False Then
            ImageComboBox.Enabled = False
        End If

        ' From here on every control is disabled, whatever the session holds.
        PasswordStrengthComboBox.Enabled = False
        PasswordGeneratorComboBox.Enabled = False
        CodePage.Enabled = False
        PasswordResetEnabled.Enabled = False
        ForcePasswordGenerator.Enabled = False
        HidePasswords.Enabled = False
        ShowGuide.Enabled = False
        AuthenticationType.Enabled = False
        Password.Enabled = False
        AllowExport.Enabled = False
        TimeBasedAccessRequired.Enabled = False
        HandshakeApprovalRequired.Enabled = False
        PreventPasswordReuseCheckBox.Enabled = False
        PreventPasswordReuse.Enabled = False
        PreventDragDrop.Enabled = False
        PreventBadPasswordUse.Enabled = False
        ProvideAccessReason.Enabled = False
        PreventExpiryDateModification.Enabled = False
        SetExpiryDateOption.Enabled = False
        SetExpiryDate.Enabled = False
        ExpiryDateResetOption.Enabled = False
        ResetExpiryDate.Enabled = False
        AuthenticationPerSession.Enabled = False
        ShowActiveDirectoryActions.Enabled = False
        EnablePasswordResetSchedule.Enabled = False
        AG_HourRadComboBox.Enabled = False
        AG_MinuteRadComboBox.Enabled = False
        AddDaysToExpiryDate.Enabled = False

        ' Each standard field has a pair of check boxes, one for whether the field is used and one
        ' for whether it is required. Both are locked together.
        UserNameCheckBox.Enabled = False
        UserNameRequiredCheckBox.Enabled = False
        DescriptionCheckBox.Enabled = False
        DescriptionRequiredCheckBox.Enabled = False
        AccountTypeCheckBox.Enabled = False
        AccountTypeRequiredCheckBox.Enabled = False
        URLCheckBox.Enabled = False
        URLRequiredCheckBox.Enabled = False
        PasswordCheckBox.Enabled = False
        PasswordRequiredCheckBox.Enabled = False
        PasswordStrengthCheckBox.Enabled = False
        ExpiryDateCheckBox.Enabled = False
        ExpiryDateRequiredCheckBox.Enabled = False
        NotesCheckBox.Enabled = False
        NotesRequiredCheckBox.Enabled = False

        ' Each of the ten generic fields has the same ten controls. When a control is added to one
        ' field block, the other nine blocks here and in EnableControls need the same change.
        GenericField1CheckBox.Enabled = False
        GenericField1Label.Enabled = False
        GenericField1Textbox.Enabled = False
        GenericField1RequiredCheckBox.Enabled = False
        GenField1FieldType.Enabled = False
        GenField1PasswordStrengthPolicy.Enabled = False
        GenField1PasswordGenerator.Enabled = False
        SelectField1Values.Enabled = False
        RadioField1Values.Enabled = False
        GenericField1EncryptCheckBox.Enabled = False

        GenericField2CheckBox.Enabled = False
        GenericField2Label.Enabled = False
        GenericField2Textbox.Enabled = False
        GenericField2RequiredCheckBox.Enabled = False
        GenField2FieldType.Enabled = False
        GenField2PasswordStrengthPolicy.Enabled = False
        GenField2PasswordGenerator.Enabled = False
        SelectField2Values.Enabled = False
        RadioField2Values.Enabled = False
        GenericField2EncryptCheckBox.Enabled = False

        GenericField3CheckBox.Enabled = False
        GenericField3Label.Enabled = False
        GenericField3Textbox.Enabled = False
        GenericField3RequiredCheckBox.Enabled = False
        GenField3FieldType.Enabled = False
        GenField3PasswordStrengthPolicy.Enabled = False
        GenField3PasswordGenerator.Enabled = False
        SelectField3Values.Enabled = False
        RadioField3Values.Enabled = False
        GenericField3EncryptCheckBox.Enabled = False

        GenericField4CheckBox.Enabled = False
        GenericField4Label.Enabled = False
        GenericField4Textbox.Enabled = False
        GenericField4RequiredCheckBox.Enabled = False
        GenField4FieldType.Enabled = False
        GenField4PasswordStrengthPolicy.Enabled = False
        GenField4PasswordGenerator.Enabled = False
        SelectField4Values.Enabled = False
        RadioField4Values.Enabled = False
        GenericField4EncryptCheckBox.Enabled = False

        GenericField5CheckBox.Enabled = False
        GenericField5Label.Enabled = False
        GenericField5Textbox.Enabled = False
        GenericField5RequiredCheckBox.Enabled = False
        GenField5FieldType.Enabled = False
        GenField5PasswordStrengthPolicy.Enabled = False
        GenField5PasswordGenerator.Enabled = False
        SelectField5Values.Enabled = False
        RadioField5Values.Enabled = False
        GenericField5EncryptCheckBox.Enabled = False

        GenericField6CheckBox.Enabled = False
        GenericField6Label.Enabled = False
        GenericField6Textbox.Enabled = False
        GenericField6RequiredCheckBox.Enabled = False
        GenField6FieldType.Enabled = False
        GenField6PasswordStrengthPolicy.Enabled = False
        GenField6PasswordGenerator.Enabled = False
        SelectField6Values.Enabled = False
        RadioField6Values.Enabled = False
        GenericField6EncryptCheckBox.Enabled = False

        GenericField7CheckBox.Enabled = False
        GenericField7Label.Enabled = False
        GenericField7Textbox.Enabled = False
        GenericField7RequiredCheckBox.Enabled = False
        GenField7FieldType.Enabled = False
        GenField7PasswordStrengthPolicy.Enabled = False
        GenField7PasswordGenerator.Enabled = False
        SelectField7Values.Enabled = False
        RadioField7Values.Enabled = False
        GenericField7EncryptCheckBox.Enabled = False

        GenericField8CheckBox.Enabled = False
        GenericField8Label.Enabled = False
        GenericField8Textbox.Enabled = False
        GenericField8RequiredCheckBox.Enabled = False
        GenField8FieldType.Enabled = False
        GenField8PasswordStrengthPolicy.Enabled = False
        GenField8PasswordGenerator.Enabled = False
        SelectField8Values.Enabled = False
        RadioField8Values.Enabled = False
        GenericField8EncryptCheckBox.Enabled = False

        GenericField9CheckBox.Enabled = False
        GenericField9Label.Enabled = False
        GenericField9Textbox.Enabled = False
        GenericField9RequiredCheckBox.Enabled = False
        GenField9FieldType.Enabled = False
        GenField9PasswordStrengthPolicy.Enabled = False
        GenField9PasswordGenerator.Enabled = False
        SelectField9Values.Enabled = False
        RadioField9Values.Enabled = False
        GenericField9EncryptCheckBox.Enabled = False

        GenericField10CheckBox.Enabled = False
        GenericField10Label.Enabled = False
        GenericField10Textbox.Enabled = False
        GenericField10RequiredCheckBox.Enabled = False
        GenField10FieldType.Enabled = False
        GenField10PasswordStrengthPolicy.Enabled = False
        GenField10PasswordGenerator.Enabled = False
        SelectField10Values.Enabled = False
        RadioField10Values.Enabled = False
        GenericField10EncryptCheckBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses DisabledControls. The difference is that ImageComboBox is enabled here without
    ''' checking AllowImageChangeLinkingTemplate.
    ''' </summary>
    Sub EnableControls()

        ' Enabled unconditionally, unlike the session-guarded disable in DisabledControls.
        ImageComboBox.Enabled = True
        PasswordStrengthComboBox.Enabled = True
        PasswordGeneratorComboBox.Enabled = True
        CodePage.Enabled = True
        PasswordResetEnabled.Enabled = True
        ForcePasswordGenerator.Enabled = True
        HidePasswords.Enabled = True
        ShowGuide.Enabled = True
        AuthenticationType.Enabled = True
        Password.Enabled = True
        AllowExport.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        PreventPasswordReuseCheckBox.Enabled = True
        PreventPasswordReuse.Enabled = True
        PreventDragDrop.Enabled = True
        PreventBadPasswordUse.Enabled = True
        ProvideAccessReason.Enabled = True
        PreventExpiryDateModification.Enabled = True
        SetExpiryDateOption.Enabled = True
        SetExpiryDate.Enabled = True
        ExpiryDateResetOption.Enabled = True
        ResetExpiryDate.Enabled = True
        AuthenticationPerSession.Enabled = True
        ShowActiveDirectoryActions.Enabled = True
        EnablePasswordResetSchedule.Enabled = True
        AG_HourRadComboBox.Enabled = True
        AG_MinuteRadComboBox.Enabled = True
        AddDaysToExpiryDate.Enabled = True

        UserNameCheckBox.Enabled = True
        UserNameRequiredCheckBox.Enabled = True
        DescriptionCheckBox.Enabled = True
        DescriptionRequiredCheckBox.Enabled = True
        AccountTypeCheckBox.Enabled = True
        AccountTypeRequiredCheckBox.Enabled = True
        URLCheckBox.Enabled = True
        URLRequiredCheckBox.Enabled = True
        PasswordCheckBox.Enabled = True
        PasswordRequiredCheckBox.Enabled = True
        PasswordStrengthCheckBox.Enabled = True
        ExpiryDateCheckBox.Enabled = True
        ExpiryDateRequiredCheckBox.Enabled = True
        NotesCheckBox.Enabled = True
        NotesRequiredCheckBox.Enabled = True

        ' Generic field blocks 1 to 10 mirror the blocks in DisabledControls one for one.
        GenericField1CheckBox.Enabled = True
        GenericField1Label.Enabled = True
        GenericField1Textbox.Enabled = True
        GenericField1RequiredCheckBox.Enabled = True
        GenField1FieldType.Enabled = True
        GenField1PasswordStrengthPolicy.Enabled = True
        GenField1PasswordGenerator.Enabled = True
        SelectField1Values.Enabled = True
        RadioField1Values.Enabled = True
        GenericField1EncryptCheckBox.Enabled = True

        GenericField2CheckBox.Enabled = True
        GenericField2Label.Enabled = True
        GenericField2Textbox.Enabled = True
        GenericField2RequiredCheckBox.Enabled = True
        GenField2FieldType.Enabled = True
        GenField2PasswordStrengthPolicy.Enabled = True
        GenField2PasswordGenerator.Enabled = True
        SelectField2Values.Enabled = True
        RadioField2Values.Enabled = True
        GenericField2EncryptCheckBox.Enabled = True

        GenericField3CheckBox.Enabled = True
        GenericField3Label.Enabled = True
        GenericField3Textbox.Enabled = True
        GenericField3RequiredCheckBox.Enabled = True
        GenField3FieldType.Enabled = True
        GenField3PasswordStrengthPolicy.Enabled = True
        GenField3PasswordGenerator.Enabled = True
        SelectField3Values.Enabled = True
        RadioField3Values.Enabled = True
        GenericField3EncryptCheckBox.Enabled = True

        GenericField4CheckBox.Enabled = True
        GenericField4Label.Enabled = True
        GenericField4Textbox.Enabled = True
        GenericField4RequiredCheckBox.Enabled = True
        GenField4FieldType.Enabled = True
        GenField4PasswordStrengthPolicy.Enabled = True
        GenField4PasswordGenerator.Enabled = True
        SelectField4Values.Enabled = True
        RadioField4Values.Enabled = True
        GenericField4EncryptCheckBox.Enabled = True

        GenericField5CheckBox.Enabled = True
        GenericField5Label.Enabled = True
        GenericField5Textbox.Enabled = True
        GenericField5RequiredCheckBox.Enabled = True
        GenField5FieldType.Enabled = True
        GenField5PasswordStrengthPolicy.Enabled = True
        GenField5PasswordGenerator.Enabled = True
        SelectField5Values.Enabled = True
        RadioField5Values.Enabled = True
        GenericField5EncryptCheckBox.Enabled = True

        GenericField6CheckBox.Enabled = True
        GenericField6Label.Enabled = True
        GenericField6Textbox.Enabled = True
        GenericField6RequiredCheckBox.Enabled = True
        GenField6FieldType.Enabled = True
        GenField6PasswordStrengthPolicy.Enabled = True
        GenField6PasswordGenerator.Enabled = True
        SelectField6Values.Enabled = True
        RadioField6Values.Enabled = True
        GenericField6EncryptCheckBox.Enabled = True

        GenericField7CheckBox.Enabled = True
        GenericField7Label.Enabled = True
        GenericField7Textbox.Enabled = True
        GenericField7RequiredCheckBox.Enabled = True
        GenField7FieldType.Enabled = True
        GenField7PasswordStrengthPolicy.Enabled = True
        GenField7PasswordGenerator.Enabled = True
        SelectField7Values.Enabled = True
        RadioField7Values.Enabled = True
        GenericField7EncryptCheckBox.Enabled = True

        GenericField8CheckBox.Enabled = True
        GenericField8Label.Enabled = True
        GenericField8Textbox.Enabled = True
        GenericField8RequiredCheckBox.Enabled = True
        GenField8FieldType.Enabled = True
        GenField8PasswordStrengthPolicy.Enabled = True
        GenField8PasswordGenerator.Enabled = True
        SelectField8Values.Enabled = True
        RadioField8Values.Enabled = True
        GenericField8EncryptCheckBox.Enabled = True

        GenericField9CheckBox.Enabled = True
        GenericField9Label.Enabled = True
        GenericField9Textbox.Enabled = True
        GenericField9RequiredCheckBox.Enabled = True
        GenField9FieldType.Enabled = True
        GenField9PasswordStrengthPolicy.Enabled = True
        GenField9PasswordGenerator.Enabled = True
        SelectField9Values.Enabled = True
        RadioField9Values.Enabled = True
        GenericField9EncryptCheckBox.Enabled = True

        GenericField10CheckBox.Enabled = True
        GenericField10Label.Enabled = True
        GenericField10Textbox.Enabled = True
        GenericField10RequiredCheckBox.Enabled = True
        GenField10FieldType.Enabled = True
        GenField10PasswordStrengthPolicy.Enabled = True
        GenField10PasswordGenerator.Enabled = True
        SelectField10Values.Enabled = True
        RadioField10Values.Enabled = True
        GenericField10EncryptCheckBox.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads all strength policies once and reuses that one table for eleven combos. It then
    ''' preselects the policy whose value is 1 in the main combo only.
    ''' </summary>
    Sub QueryPasswordStrengthPolicies()
        Dim PasswordStrengthPoliciesDT As DataTable
        Dim passwordStrengthPolicyIDArray(0) As String
        passwordStrengthPolicyIDArray(0) = ""
        PasswordStrengthPoliciesDT = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(passwordStrengthPolicyIDArray)

        ' With no policies, the page path and method name are stored in Session("FunctionCall")
        ' and the user is sent to the not-found page. The redirect passes False, so the response
        ' is not ended: the lines after End If still run on the empty table.
        If PasswordStrengthPoliciesDT.Rows.Count = 0 Then
            ' GetCurrentMethod().Name gives this method's own name, so the recorded text
            ' identifies where the empty result happened.
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' main Add/Edit page dropdowns
            FillRadComboBox(PasswordStrengthComboBox, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")

            ' Generic Fields dropdowns
            FillRadComboBox(GenField1PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            ' Each call creates new item objects, so the generic-field combos get their own items
            ' built from the same table and do not share item instances.
            FillRadComboBox(GenField2PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField3PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField4PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField5PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField6PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField7PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField8PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField9PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField10PasswordStrengthPolicy, PasswordStrengthPoliciesDT, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
        End If

        ' The integer 1 is converted to the string "1" for the lookup. For example, rows with IDs
        ' 1, 2 and 3 leave "1" selected. With no row whose ID is 1, or after the empty-table path
        ' above, FindItemByValue returns Nothing and nothing is selected.
        Dim defaultItem As Telerik.Web.UI.RadComboBoxItem = PasswordStrengthComboBox.Items.FindItemByValue(1)
        If defaultItem IsNot Nothing Then
            defaultItem.Selected = True
        End If

        ' Runs on both branches, including after a redirect, because the redirect did not end the
        ' response.
        PasswordStrengthPoliciesDT.Dispose()

    End Sub

    ''' <summary>
    ''' Follows the same pattern as QueryPasswordStrengthPolicies, but makes no default selection
    ''' afterwards. Because these combo IDs are generator combos, FillRadComboBox may put the
    ''' personal-options entry ahead of the generator rows.
    ''' </summary>
    Sub QueryPasswordGenerators()
        Dim PasswordGeneratorsDT As DataTable
        Dim passwordGeneratorIDArray(0) As String
        passwordGeneratorIDArray(0) = ""

        PasswordGeneratorsDT = Passwordstate.PasswordGenerator.QueryPasswordGenerators(passwordGeneratorIDArray)

        ' As with the policies, the redirect does not end the response, so Dispose below still
        ' runs on the empty table.
        If PasswordGeneratorsDT.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Main Add/Edit Page dropdowns
            FillRadComboBox(PasswordGeneratorComboBox, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")

            ' Generic fields
            FillRadComboBox(GenField1PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            ' Each generic-field generator combo is filled from the same table, and each gets its
            ' own personal-options entry when the session allows it.
            FillRadComboBox(GenField2PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField3PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField4PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField5PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField6PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField7PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField8PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField9PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField10PasswordGenerator, PasswordGeneratorsDT, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
        End If

        ' Disposed after all eleven combos have their items, since the items hold converted values
        ' and not the table itself.
        PasswordGeneratorsDT.Dispose()
    End Sub

    ''' <summary>
    ''' Appends items to the combo and never removes any. The three column names pick the item text,
    ''' value and tooltip. Generator combos, recognised by their control ID, may first get a
    ''' personal-options entry, which lands at the top only if the combo was empty before this call.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As Telerik.Web.UI.RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)

        ' Add a blank line at the top. On Add Page we do not want to set a default value or any indication that one has been set by the administrator in the template config.
        ' On Edit page, add a value that indicates they are choosing 'My Personal Generator Options'. We overwite this value later on in the code.
        ' If "PreventPersonalGenerator" policy has been set to "True" to disallow personal passwords, do not display this option
        If radComboBox.ID = "PasswordGeneratorComboBox" Or
          radComboBox.ID = "GenField1PasswordGenerator" Or
          radComboBox.ID = "GenField2PasswordGenerator" Or
          radComboBox.ID = "GenField3PasswordGenerator" Or
          radComboBox.ID = "GenField4PasswordGenerator" Or
          radComboBox.ID = "GenField4PasswordGenerator" Or
          radComboBox.ID = "GenField5PasswordGenerator" Or
          radComboBox.ID = "GenField6PasswordGenerator" Or
          radComboBox.ID = "GenField7PasswordGenerator" Or
          radComboBox.ID = "GenField8PasswordGenerator" Or
          radComboBox.ID = "GenField9PasswordGenerator" Or
          radComboBox.ID = "GenField10PasswordGenerator" Then
            If Session("PreventPersonalGenerator") = "False" Then ' using "False" instead of False is deliberate as the variables contains the string value of False, as opposed to Boolean
                Dim item As New Telerik.Web.UI.RadComboBoxItem
                item.Text = "My Personal Generator Options"
                ' Value "0" is the same value DefaultPasswordGenerator is compared against below,
                ' so a stored choice of 0 refers to this entry.
                item.Value = "0"
                item.ToolTip = "Allow the user to use their own Password Generator options for this Password List"
                ' The entry is still added, but greyed out with an administrator tooltip, when
                ' changes are prevented and a non-zero default exists. For example,
                ' PreventGeneratorChange "True" with DefaultPasswordGenerator "5" disables it,
                ' while "True" with "0" leaves it selectable.
                If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                    item.Enabled = False
                    item.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
                End If
                radComboBox.Items.Add(item)
            End If
        End If

        ' Walks the rows by index. An empty table adds no rows, leaving only the optional
        ' personal-options entry.
        Dim i As Integer = 0
        Do While i < dataTable.Rows.Count
            ' The text is converted with ToString, while the value is passed as the raw cell
            ' object and converted implicitly to the item's string value.
            Dim item As New Telerik.Web.UI.RadComboBoxItem(dataTable.Rows(i)(myText).ToString(), dataTable.Rows(i)(myValue))
            ' The tooltip cell is assigned directly, so it is converted to a string implicitly.
            item.ToolTip = dataTable.Rows(i)(myToolTip)
            radComboBox.Items.Add(item)

            i += 1
        Loop

    End Sub

    ''' <summary>
    ''' Adds one entry per non-folder password list to both the copy-list combo and the
    ''' copy-permissions combo. It builds identical but separate items for each combo, then binds
    ''' and sorts both.
    ''' </summary>
    Sub Populate_PasswordList_Combos()
        ' Same passwordlist combos of controls for "Copy Passwordlist" option and "Copy Permissions From Passwordlist" option
        Dim dt As DataTable = Passwordstate.PasswordList.GetBasicPasswordListInformation()
        ' Inserting at position 1 requires each combo to already hold its top entry before this
        ' runs. Incrementing the counter keeps the lists in the order the rows were returned until
        ' the sort below.
        Dim counter As Integer = 1 ' NOTE: Starting at 1 here because we do not want the "Select Password List" entry at the top of the combobox being added in here
        For Each Row As DataRow In dt.Rows
            ' The Folder column is compared as the string "False", so folder rows, and any row
            ' whose Folder text is something else, are skipped.
            If Row("Folder").ToString() = "False" Then
                Dim item As New Telerik.Web.UI.RadComboBoxItem
                Dim myPath As String = ""
                ' A root tree path already ends in a backslash, so no separator is added. For
                ' example, "\" with "Servers" gives "\Servers", while "\Infra" with "Servers"
                ' gives "\Infra\Servers".
                If Row("TreePath").ToString() = "\" Then
                    myPath = Row("TreePath").ToString() & Row("PasswordList")
                Else
                    myPath = Row("TreePath").ToString() & "\" & Row("PasswordList")
                End If
                item.Text = myPath
                item.Value = Row("PasswordListID")
                ' The tooltip is the description, a carriage return, then the tree path in
                ' parentheses.
                item.ToolTip = Row("Description") & vbCr & "(Tree Path = " & Row("TreePath").ToString() & ")"

                ' A second item object is built for the second combo, so the two combos do not
                ' share one item instance.
                Dim item2 As New Telerik.Web.UI.RadComboBoxItem
                item2.Text = myPath
                item2.Value = Row("PasswordListID")
                item2.ToolTip = Row("Description") & vbCr & "(Tree Path = " & Row("TreePath").ToString() & ")"

                ' An empty ImageFileName falls back to the default key bullet, given as an
                ' application-relative "~" path. Otherwise the image comes from the LookupImages
                ' folder, given as a site-root path.
                If Row("ImageFileName").ToString() = "" Then
                    item.ImageUrl = "~/images/bullet_key.png"
                    item2.ImageUrl = "~/images/bullet_key.png"
                Else
                    item.ImageUrl = "/images/LookupImages/" + Row("ImageFileName").ToString()
                    item2.ImageUrl = "/images/LookupImages/" + Row("ImageFileName").ToString()
                End If

                ' Both inserts use the same counter, so the two combos keep matching positions for
                ' each password list.
                CopyPasswordList.Items.Insert(counter, item)
                CopyPermissionsPasswordList.Items.Insert(counter, item2)
                counter = counter + 1
            End If
        Next

        ' SortItems runs after all inserts, so the final order follows each combo's sort settings
        ' and not the order of the rows.
        CopyPasswordList.DataBind()
        CopyPasswordList.SortItems()
        CopyPermissionsPasswordList.DataBind()
        CopyPermissionsPasswordList.SortItems()

    End Sub

End Class
