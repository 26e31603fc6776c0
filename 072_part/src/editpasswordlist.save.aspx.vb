' Saves the edited settings of one password list, whose ID is read from session state, when either
' save button is clicked. Both button handlers call SavePasswordListSettings. It reads the form
' controls and packs three values into delimited strings: the allowed IP ranges, the reset time
' and the API rights. It writes the main record in one UpdatePasswordList call, then runs
' follow-up steps in a fixed order. Several of those steps compare a control with a companion
' control that holds the earlier state, and act only when the two differ. Finally it hands control
' to the browser through a startup script that carries the redirect flag.
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.UI

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Saves the settings and passes False, so the client script is told not to redirect.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        SavePasswordListSettings(False)

    End Sub


    ''' <summary>
    ''' Performs the same save as SaveButton_Click but passes True, which reaches the browser as the
    ''' string 'True'.
    ''' </summary>
    Protected Sub SaveCloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCloseButton.Click

        SavePasswordListSettings(True)

    End Sub

    ''' <summary>
    ''' Redirect has no effect on the server-side work; it is only embedded in the startup script at
    ''' the end, so both buttons store exactly the same data.
    ''' </summary>
    Sub SavePasswordListSettings(ByVal Redirect As Boolean)

        ' The session value is converted implicitly to Integer, and every database call below uses
        ' this ID, so the session must hold the ID of the list being edited.
        Dim PasswordListID As Integer = Session("PasswordListID")
        ' Stays 0 unless the reuse checkbox is ticked, so an unticked box always stores 0 days.
        Dim PreventPasswordReuseDays As Integer = 0
        ' Stays an empty string when the IP range box is blank, and that empty value is what
        ' UpdatePasswordList receives.
        Dim allowedIPRange As String = ""

        ' The text box value is converted implicitly to Integer; a non-numeric entry makes this
        ' conversion throw before anything is saved.
        If PreventPasswordReuseCheckBox.Checked = True Then PreventPasswordReuseDays = PreventPasswordReuse.Text
        ' The check uses the visible item text, not its value, so only the "Use Separate Password"
        ' choice keeps the typed password; every other choice saves an empty password.
        If AuthenticationType.SelectedItem.Text <> "Use Separate Password" Then Password.Text = ""

        ' now we need to insert some values into the API_IPAddressRangeSeparator field if required
        If APIAllowedIPRanges.Text <> "" Then
            ' Removing CR and splitting on LF turns one range per line into array items. For
            ' example, "A\r\n\r\nB\r\n" becomes "A", "", "B", "".
            Dim ipRanges As String() = APIAllowedIPRanges.Text.Replace(vbCr, "").Split(vbLf)
            For Each i As String In ipRanges
                ' Blank lines, including the empty item left by a trailing newline, are skipped.
                ' In the example this builds "A,B,".
                If i <> "" Then allowedIPRange = allowedIPRange & i & ","
            Next
            ' Drops the trailing comma, so "A,B," becomes "A,B".
            allowedIPRange = allowedIPRange.TrimEnd(",")
        End If


        ' Joins the hour and minute combo values with a colon. For example, 9 and 30 give "9:30".
        ' The same string is sent again to ApplyAutomaticPasswordRotationSettings further down.
        Dim API_AutomaticResetTime As String = AG_HourRadComboBox.SelectedValue & ":" & AG_MinuteRadComboBox.SelectedValue
        ' Each Boolean turns into "True" or "False" when concatenated, giving six flags in a fixed
        ' order such as "True:False:True:False:False:False". Whatever reads this string depends on
        ' that order.
        Dim API_AccessRights As String = API_RetrievePasswords.Checked & ":" & API_UpdatePasswords.Checked & ":" & API_AddPasswords.Checked & ":" & API_RetrieveHistory.Checked & ":" & API_ReturnBlankPasswords.Checked & ":" & API_ReturnBlankPasswordsGenericFields.Checked

        ' Writes the main list record in one call, with the arguments in positional order. The
        ' editor content is cut to its first 8000 characters, and the Password text may already
        ' have been emptied above. Every later step runs only after this call returns.
        Passwordstate.PasswordList.UpdatePasswordList(PasswordListID, _
                                                                     PasswordList.Text, _
                                                                     Description.Text, _
                                                                     ImageComboBox.SelectedValue, _
                                                                     Left(RadEditor1.Content, 8000), _
                                                                     AllowExport.Checked, _
                                                                     TimeBasedAccessRequired.Checked, _
                                                                     HandshakeApprovalRequired.Checked, _
                                                                     PrivatePasswordList.Checked, _
                                                                     PasswordStrengthComboBox.SelectedValue, _
                                                                     PasswordGeneratorComboBox.SelectedValue, _
                                                                     CodePage.SelectedValue, _
                                                                     PreventPasswordReuseDays, _
                                                                     AuthenticationType.SelectedValue, _
                                                                     AuthenticationPerSession.Checked, _
                                                                     Password.Text, _
                                                                     PreventExpiryDateModification.Checked, _
                                                                     SetExpiryDate.Text, _
                                                                     ResetExpiryDate.Text, _
                                                                     PreventDragDrop.Checked, _
                                                                     PreventBadPasswordUse.Checked, _
                                                                     ProvideAccessReason.Checked, _
                                                                     ShowActiveDirectoryActions.Checked, _
                                                                     EnablePasswordResetSchedule.Checked, _
                                                                     API_AutomaticResetTime, _
                                                                     AddDaysToExpiryDate.Text, _
                                                                     APIKey.Text, _
                                                                     API_AccessRights, _
                                                                     PasswordResetEnabled.Checked, _
                                                                     ForcePasswordGenerator.Checked, _
                                                                     HidePasswords.Checked, _
                                                                     ShowGuide.Checked, _
                                                                     allowedIPRange)

        ' Get all Generic Fields for this Password List and Update
        UpdatePasswordListColumnSettings()


        ' Now we need to work out if we link this Password List to the Template that was selected
        If LinkToTemplate.Checked = True And LinkedTemplateAlert.Visible = False Then Passwordstate.PasswordList.LinkPasswordListToTemplate(CopyTemplate.SelectedValue, PasswordListID, PasswordList.Text, True, PrivatePasswordList.Checked)

        ' Disable the Password Resets and Heartbeats if not enabled
        If (PasswordResetEnabled.Checked = False) Then Passwordstate.PasswordList.DisableResetsAndHeartbeat(PasswordListID)

        ' Copy Permissions
        If CopyPermissionsPasswordList.SelectedValue <> 0 Then Passwordstate.PasswordList.CopyPermissions(CopyPermissionsPasswordList.SelectedValue, PasswordListID, PasswordList.Text)
        ' Permission copying from a chosen list and from a chosen template are separate checks, so
        ' both can run in one save; a selected value of 0 means nothing was chosen.
        If CopyPermissionsTemplate.SelectedValue <> 0 Then Passwordstate.PasswordListTemplate.CopyTemplatePermissions(CopyPermissionsTemplate.SelectedValue, PasswordListID, PasswordList.Text)


        ' Reset Generic Field data must occur after the above code
        If GenField1FieldType.SelectedValue <> GenericField1FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField1")
        ' Each field compares its chosen type with the type held in the matching
        ' GenericFieldNFieldType control. Stored values of that field are reset only when the two
        ' differ.
        If GenField2FieldType.SelectedValue <> GenericField2FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField2")
        ' Same type comparison and reset for GenericField3.
        If GenField3FieldType.SelectedValue <> GenericField3FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField3")
        ' Same type comparison and reset for GenericField4.
        If GenField4FieldType.SelectedValue <> GenericField4FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField4")
        ' Same type comparison and reset for GenericField5.
        If GenField5FieldType.SelectedValue <> GenericField5FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField5")
        ' Same type comparison and reset for GenericField6.
        If GenField6FieldType.SelectedValue <> GenericField6FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField6")
        ' Same type comparison and reset for GenericField7.
        If GenField7FieldType.SelectedValue <> GenericField7FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField7")
        ' Same type comparison and reset for GenericField8.
        If GenField8FieldType.SelectedValue <> GenericField8FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField8")
        ' Same type comparison and reset for GenericField9.
        If GenField9FieldType.SelectedValue <> GenericField9FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField9")
        ' Same type comparison and reset for GenericField10.
        If GenField10FieldType.SelectedValue <> GenericField10FieldType.Text Then Passwordstate.PasswordList.ResetGenericFieldValues(PasswordListID, "GenericField10")


        ' Encrypt Generic Field data must occur after the above code
        If GenericField1EncryptCheckBox.Checked <> GenericField1Encrypted.Checked Then
            ' Runs only when the encrypt checkbox differs from the GenericField1Encrypted
            ' checkbox. Ticked calls EncryptGenericFieldValues, unticked calls
            ' DecryptGenericFieldValues, and when both match no call is made.
            If GenericField1EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField1") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField1")
        End If
        ' Same encrypt-state comparison for GenericField2.
        If GenericField2EncryptCheckBox.Checked <> GenericField2Encrypted.Checked Then
            ' Ticked encrypts the stored GenericField2 values, and unticked decrypts them.
            If GenericField2EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField2") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField2")
        End If
        ' Same encrypt-state comparison for GenericField3.
        If GenericField3EncryptCheckBox.Checked <> GenericField3Encrypted.Checked Then
            If GenericField3EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField3") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField3")
        End If
        ' Same encrypt-state comparison for GenericField4.
        If GenericField4EncryptCheckBox.Checked <> GenericField4Encrypted.Checked Then
            If GenericField4EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField4") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField4")
        End If
        ' Same encrypt-state comparison for GenericField5.
        If GenericField5EncryptCheckBox.Checked <> GenericField5Encrypted.Checked Then
            If GenericField5EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField5") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField5")
        End If
        ' Same encrypt-state comparison for GenericField6.
        If GenericField6EncryptCheckBox.Checked <> GenericField6Encrypted.Checked Then
            If GenericField6EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField6") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField6")
        End If
        ' Same encrypt-state comparison for GenericField7.
        If GenericField7EncryptCheckBox.Checked <> GenericField7Encrypted.Checked Then
            If GenericField7EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField7") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField7")
        End If
        ' Same encrypt-state comparison for GenericField8.
        If GenericField8EncryptCheckBox.Checked <> GenericField8Encrypted.Checked Then
            If GenericField8EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField8") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField8")
        End If
        ' Same encrypt-state comparison for GenericField9.
        If GenericField9EncryptCheckBox.Checked <> GenericField9Encrypted.Checked Then
            If GenericField9EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField9") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField9")
        End If
        ' Same encrypt-state comparison for GenericField10.
        If GenericField10EncryptCheckBox.Checked <> GenericField10Encrypted.Checked Then
            If GenericField10EncryptCheckBox.Checked Then Passwordstate.PasswordList.EncryptGenericFieldValues(PasswordListID, "GenericField10") Else Passwordstate.PasswordList.DecryptGenericFieldValues(PasswordListID, "GenericField10")
        End If


        ' If Password List name changed, regenerate tree path
        If Session("PasswordList") <> PasswordList.Text Then Passwordstate.PasswordList.UpdateTreePath(Session("PasswordListID"))


        ' Password Resets
        If EnablePasswordResetScheduleOriginal.Checked <> EnablePasswordResetSchedule.Checked Then
            ' Reached only when the schedule checkbox differs from its companion
            ' EnablePasswordResetScheduleOriginal control, so re-saving with an unchanged schedule
            ' leaves rotation settings alone.
            If EnablePasswordResetSchedule.Checked = True Then
                ' The Boolean is compared with the string "True" through implicit conversion. If
                ' the schedule is ticked but resets are off, no rotation call is made in this
                ' save.
                If PasswordResetEnabled.Checked = "True" Then ' We have to enable password resets for a schedule to be activated
                    ' Passes the same reset time string and add-days text that were saved in
                    ' UpdatePasswordList.
                    Passwordstate.Password.ApplyAutomaticPasswordRotationSettings(Session("PasswordListID"), "Enable", EnablePasswordResetSchedule.Checked, API_AutomaticResetTime, AddDaysToExpiryDate.Text)
                End If
            Else
                ' Disabling passes empty strings for the schedule flag, time and days.
                Passwordstate.Password.ApplyAutomaticPasswordRotationSettings(Session("PasswordListID"), "Disable", "", "", "")
            End If
        End If

        ' Allows us to open a list that has an authentication enabled ! 
        If AuthenticationType.SelectedValue <> "0" Then Session("PasswordListAuthenticated_" & Session("PasswordListID")) = True

        ' The Boolean becomes 'True' or 'False' inside the quoted argument, so the client function
        ' receives a string rather than a Boolean.
        Dim jscript As String = "PasswordListSettingsSaved('" & Redirect & "');"
        ' Passing True makes ScriptManager wrap the call in script tags, and the call then runs
        ' when the returned page loads. The "RunJavascript" key together with the page type
        ' identifies the script, so registering the same key again in one request adds nothing.
        System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", jscript.ToString(), True)

    End Sub


End Class
