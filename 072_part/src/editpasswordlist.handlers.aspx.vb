' Code-behind handlers for the page that edits a password list's settings. An image picker is
' filled from image files on disk. Choosing a template or an existing list to copy from loads that
' source's settings into the form, and choosing "0" puts the form back to defaults. The
' copy-from-template and copy-from-list combos exclude each other: each handler sets the other to
' 0 and disables it, and the two copy-permissions combos do the same. The session values
' InheritingPermissions, CopyTemplateFields and AllowADActions decide which options stay editable
' or get copied. Smaller handlers keep dependent checkboxes in step and generate an API key.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Web
Imports System.Web.UI.WebControls.WebControl
Imports Telerik.Web.UI
Imports System.Collections.Generic

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds one combo item per .jpg, .png or .gif file in ~/images/LookupImages, using the file
    ''' name as both text and value and the file's web path as the item image. Items are inserted
    ''' from index 1 onward in the order GetFiles returns them, so whatever item already sits at
    ''' index 0 stays first. The extension test is an exact, case-sensitive list lookup, so a file
    ''' named "logo.JPG" is left out.
    ''' </summary>
    Protected Sub PopulateImageComboBox(ByVal strImageFileName As String)
        ' Getting the contents of the Images folder in the application and using File and Directory commands to list the content of images folder. 
        Dim Files As FileInfo()
        Dim FileOK As Boolean
        Dim c As Integer
        Dim d As DirectoryInfo
        Dim fle As FileInfo

        Dim acceptedExtensions As New List(Of String)
        acceptedExtensions.Add(".jpg")
        acceptedExtensions.Add(".png")
        acceptedExtensions.Add(".gif")

        d = New DirectoryInfo(Server.MapPath("~/images/LookupImages/"))
        Files = d.GetFiles("*.*")

        c = 1
        FileOK = False

        For Each fle In Files
            If acceptedExtensions.IndexOf(fle.Extension) >= 0 Then
                Dim NewImages As New RadComboBoxItem

                NewImages.Text = fle.Name
                NewImages.Value = fle.Name


                ' The match against the stored file name is exact and case-sensitive. Only a match
                ' selects the item and points the preview image at that file.
                If strImageFileName = fle.Name Then
                    NewImages.Selected = True
                    NodeImage.ImageUrl = "/images/LookupImages/" + fle.Name
                    FileOK = True
                Else
                    NewImages.Selected = False
                End If


                NewImages.ImageUrl = "/images/LookupImages/" + fle.Name


                ImageComboBox.Items.Insert(c, NewImages)
                c += 1
            End If
        Next

        ' If no file matched, for example because the stored name is empty or the file is gone,
        ' the preview is hidden rather than showing a broken image.
        If Not FileOK Then
            NodeImage.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' An empty value means "no image". The combo then takes the full width of 307 and the preview
    ''' is hidden. Any other value narrows the combo to 285 and shows the selected item's image
    ''' beside it. ResetPasswordListDetails and QueryPasswordListDetails use the same two widths for
    ''' the same two states.
    ''' </summary>
    Protected Sub ImageComboBox_SelectedIndexChanged(ByVal o As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ImageComboBox.SelectedIndexChanged
        If ImageComboBox.SelectedValue = "" Then
            ImageComboBox.Width() = "307"
            NodeImage.Visible = False
        Else
            ImageComboBox.Width() = "285"
            NodeImage.ImageUrl = ImageComboBox.SelectedItem.ImageUrl
            NodeImage.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The three checkboxes are re-enabled first so that a lock from an earlier selection is
    ''' cleared, and the inheritance check at the end applies it again if it still holds.
    ''' CopyPasswordList is set back to 0 so that only one copy source is active. A template is
    ''' loaded by passing an empty list ID and the template ID. Only a template source enables
    ''' LinkToTemplate.
    ''' </summary>
    Protected Sub CopyTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyTemplate.SelectedIndexChanged
        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        CopyPasswordList.SelectedValue = 0

        If CopyTemplate.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails("", CopyTemplate.SelectedValue)
            ApplyPasswordListColumnSettings("", CopyTemplate.SelectedValue, False, False)
            CopyPasswordList.Enabled = False
            LinkToTemplate.Enabled = True
        Else
            LinkToTemplate.Enabled = False
            LinkToTemplate.Checked = False
            CopyPasswordList.Enabled = True
            ' Reset any fields that may have been displayed so that if now copying off a 0 blueprint List, we are not inheriting all of the previous settings
            ResetPasswordListDetails()
            ResetColumnSettings()
        End If

        ' This block runs after the load on purpose. It overrides any time-based or handshake
        ' values just copied from the template when the list inherits permissions from a folder.
        If Session("InheritingPermissions") = True Then
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the template handler for copying from an existing list. The list ID goes in the
    ''' first argument with an empty template ID, and CopyTemplate is reset to 0 and disabled while
    ''' a list is chosen.
    ''' </summary>
    Protected Sub CopyPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPasswordList.SelectedIndexChanged
        PrivatePasswordList.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        CopyTemplate.SelectedValue = 0

        If CopyPasswordList.SelectedValue.ToString <> "0" Then
            QueryPasswordListDetails(CopyPasswordList.SelectedValue, "")
            ApplyPasswordListColumnSettings(CopyPasswordList.SelectedValue, "", False, False)
            CopyTemplate.Enabled = False
        Else
            CopyTemplate.Enabled = True
            ' Reset any fields that may have been displayed so that if now copying off a 0 blueprint List, we are not inheriting all of the previous settings
            ResetPasswordListDetails()
            ResetColumnSettings()
        End If

        ' This check reads PrivatePasswordList as it stands after the load. A private list cannot
        ' take copied permissions, so that combo is zeroed and locked.
        If PrivatePasswordList.Checked = True Then
            CopyPermissionsPasswordList.Enabled = False
            CopyPermissionsPasswordList.SelectedValue = 0
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If

        ' As in the template handler, inheritance from a folder wins over whatever the copied list
        ' had for these two options.
        If Session("InheritingPermissions") = True Then
            TimeBasedAccessRequired.Checked = False
            TimeBasedAccessRequired.Enabled = False
            TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
            HandshakeApprovalRequired.Checked = False
            HandshakeApprovalRequired.Enabled = False
            HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
        End If

    End Sub

    ''' <summary>
    ''' Restores the form's default list options when the copy source goes back to 0. The name,
    ''' description, strength policy, authentication type, Active Directory actions and reset
    ''' schedule fields are not touched here, so they keep their current values.
    ''' </summary>
    Public Sub ResetPasswordListDetails()
        RadEditor1.Content = ""
        AllowExport.Checked = True
        TimeBasedAccessRequired.Checked = False
        HandshakeApprovalRequired.Checked = False
        PasswordResetEnabled.Checked = False
        ForcePasswordGenerator.Checked = False
        HidePasswords.Checked = False
        ShowGuide.Checked = False
        MarkAsPrivateDiv.Visible = True
        ImageComboBox.Width() = "307"
        NodeImage.Visible = False
        ' An empty value matches the "no image" state that ImageComboBox_SelectedIndexChanged
        ' uses, together with the 307 width and the hidden preview above.
        ImageComboBox.SelectedValue = ""
        PasswordGeneratorComboBox.SelectedValue = ""
        CodePage.SelectedValue = ""
        PreventPasswordReuseCheckBox.Checked = True
        ' Five is the default reuse count. QueryPasswordListDetails falls back to the same value
        ' when the stored count is 0.
        PreventPasswordReuse.Text = "5"
        PreventPasswordReuse.Enabled = True
        PreventDragDrop.Checked = True
        PreventBadPasswordUse.Checked = True
        ProvideAccessReason.Checked = False
        PreventExpiryDateModification.Checked = False
        ExpiryDateResetOption.Checked = False
        ' Zero with the box disabled is the same "option off" state that QueryPasswordListDetails
        ' produces from a stored zero.
        ResetExpiryDate.Text = 0
        ResetExpiryDate.Enabled = False
        SetExpiryDateOption.Checked = False
        SetExpiryDate.Text = 0
        SetExpiryDate.Enabled = False
        AuthenticationPerSession.Checked = False
    End Sub

    ''' <summary>
    ''' Restores the default column layout. Username, description, password, password strength,
    ''' expiry date and notes are shown. Password is the only required column. All ten generic
    ''' fields are hidden and not required.
    ''' </summary>
    Public Sub ResetColumnSettings()
        UserNameCheckBox.Checked = True
        UserNameRequiredCheckBox.Checked = False
        DescriptionCheckBox.Checked = True
        DescriptionRequiredCheckBox.Checked = False
        AccountTypeCheckBox.Checked = False
        AccountTypeRequiredCheckBox.Checked = False
        URLCheckBox.Checked = False
        URLRequiredCheckBox.Checked = False
        PasswordCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        PasswordStrengthCheckBox.Checked = True
        PasswordRequiredCheckBox.Checked = True
        ExpiryDateCheckBox.Checked = True
        ExpiryDateRequiredCheckBox.Checked = False
        NotesCheckBox.Checked = True
        NotesRequiredCheckBox.Checked = False

        ' Each generic field block from 1 to 10 resets the same eight settings: label and textbox
        ' text back to "Generic Field N", field type "1", policy and generator cleared, select and
        ' radio value lists emptied, encryption off. Any change to these defaults has to be
        ' repeated in every block.
        GenericField1CheckBox.Checked = False
        GenericField1RequiredCheckBox.Checked = False
        GenericField1Label.Text = "Generic Field 1"
        GenericField1Textbox.Text = "Generic Field 1"
        GenField1FieldType.SelectedValue = "1"
        GenField1PasswordStrengthPolicy.SelectedValue = ""
        GenField1PasswordGenerator.SelectedValue = ""
        SelectField1Values.Text = ""
        RadioField1Values.Text = ""
        GenericField1EncryptCheckBox.Checked = False

        GenericField2CheckBox.Checked = False
        GenericField2RequiredCheckBox.Checked = False
        GenericField2Label.Text = "Generic Field 2"
        GenericField2Textbox.Text = "Generic Field 2"
        GenField2FieldType.SelectedValue = "1"
        GenField2PasswordStrengthPolicy.SelectedValue = ""
        GenField2PasswordGenerator.SelectedValue = ""
        SelectField2Values.Text = ""
        RadioField2Values.Text = ""
        GenericField2EncryptCheckBox.Checked = False

        GenericField3CheckBox.Checked = False
        GenericField3RequiredCheckBox.Checked = False
        GenericField3Label.Text = "Generic Field 3"
        GenericField3Textbox.Text = "Generic Field 3"
        GenField3FieldType.SelectedValue = "1"
        GenField3PasswordStrengthPolicy.SelectedValue = ""
        GenField3PasswordGenerator.SelectedValue = ""
        SelectField3Values.Text = ""
        RadioField3Values.Text = ""
        GenericField3EncryptCheckBox.Checked = False

        GenericField4CheckBox.Checked = False
        GenericField4RequiredCheckBox.Checked = False
        GenericField4Label.Text = "Generic Field 4"
        GenericField4Textbox.Text = "Generic Field 4"
        GenField4FieldType.SelectedValue = "1"
        GenField4PasswordStrengthPolicy.SelectedValue = ""
        GenField4PasswordGenerator.SelectedValue = ""
        SelectField4Values.Text = ""
        RadioField4Values.Text = ""
        GenericField4EncryptCheckBox.Checked = False

        GenericField5CheckBox.Checked = False
        GenericField5RequiredCheckBox.Checked = False
        GenericField5Label.Text = "Generic Field 5"
        GenericField5Textbox.Text = "Generic Field 5"
        GenField5FieldType.SelectedValue = "1"
        GenField5PasswordStrengthPolicy.SelectedValue = ""
        GenField5PasswordGenerator.SelectedValue = ""
        SelectField5Values.Text = ""
        RadioField5Values.Text = ""
        GenericField5EncryptCheckBox.Checked = False

        GenericField6CheckBox.Checked = False
        GenericField6RequiredCheckBox.Checked = False
        GenericField6Label.Text = "Generic Field 6"
        GenericField6Textbox.Text = "Generic Field 6"
        GenField6FieldType.SelectedValue = "1"
        GenField6PasswordStrengthPolicy.SelectedValue = ""
        GenField6PasswordGenerator.SelectedValue = ""
        SelectField6Values.Text = ""
        RadioField6Values.Text = ""
        GenericField6EncryptCheckBox.Checked = False

        GenericField7CheckBox.Checked = False
        GenericField7RequiredCheckBox.Checked = False
        GenericField7Label.Text = "Generic Field 7"
        GenericField7Textbox.Text = "Generic Field 7"
        GenField7FieldType.SelectedValue = "1"
        GenField7PasswordStrengthPolicy.SelectedValue = ""
        GenField7PasswordGenerator.SelectedValue = ""
        SelectField7Values.Text = ""
        RadioField7Values.Text = ""
        GenericField7EncryptCheckBox.Checked = False

        GenericField8CheckBox.Checked = False
        GenericField8RequiredCheckBox.Checked = False
        GenericField8Label.Text = "Generic Field 8"
        GenericField8Textbox.Text = "Generic Field 8"
        GenField8FieldType.SelectedValue = "1"
        GenField8PasswordStrengthPolicy.SelectedValue = ""
        GenField8PasswordGenerator.SelectedValue = ""
        SelectField8Values.Text = ""
        RadioField8Values.Text = ""
        GenericField8EncryptCheckBox.Checked = False

        GenericField9CheckBox.Checked = False
        GenericField9RequiredCheckBox.Checked = False
        GenericField9Label.Text = "Generic Field 9"
        GenericField9Textbox.Text = "Generic Field 9"
        GenField9FieldType.SelectedValue = "1"
        GenField9PasswordStrengthPolicy.SelectedValue = ""
        GenField9PasswordGenerator.SelectedValue = ""
        SelectField9Values.Text = ""
        RadioField9Values.Text = ""
        GenericField9EncryptCheckBox.Checked = False

        GenericField10CheckBox.Checked = False
        GenericField10RequiredCheckBox.Checked = False
        GenericField10Label.Text = "Generic Field 10"
        GenericField10Textbox.Text = "Generic Field 10"
        GenField10FieldType.SelectedValue = "1"
        GenField10PasswordStrengthPolicy.SelectedValue = ""
        GenField10PasswordGenerator.SelectedValue = ""
        SelectField10Values.Text = ""
        RadioField10Values.Text = ""
        GenericField10EncryptCheckBox.Checked = False
    End Sub

    ''' <summary>
    ''' Loads one list or template into the form. An empty template ID selects the password list
    ''' query, and any other value selects the template query. Both results are read by the same
    ''' column names below, so both must return those columns.
    ''' </summary>
    Public Sub QueryPasswordListDetails(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String)

        Dim dt As New DataTable
        Dim ImageFileName As String = ""

        If PasswordListTemplateID = "" Then
            dt = Passwordstate.PasswordList.QueryPasswordLists(New String() {PasswordListID})
        Else
            dt = Passwordstate.PasswordListTemplate.QueryAllPasswordListTemplates(New String() {PasswordListTemplateID})
        End If

        ' No row sends the user to the not-found page and records the page path and method name in
        ' Session("FunctionCall"). Passing False to Redirect does not end the response, so
        ' execution carries on past the If block into the image code below.
        If dt.Rows.Count = 0 Then
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr1 As DataRow In dt.Rows
                ' CopyTemplateFields is split on ":". Its first two parts decide whether the name
                ' and the description are copied. For example, "True:False" copies the name only
                ' and keeps the typed description. The session value must have at least two parts,
                ' or the index fails.
                Dim CopyPasswordListValues() As String = Session("CopyTemplateFields").Split(New Char() {":"c})

                If CopyPasswordListValues(0) = "True" Then PasswordList.Text = dr1("PasswordList").ToString
                If CopyPasswordListValues(1) = "True" Then Description.Text = dr1("Description").ToString

                ImageFileName = dr1("ImageFileName").ToString
                RadEditor1.Content = dr1("Guide").ToString

                ' These flag columns are assigned straight to Checked, so each must hold a value
                ' that converts to Boolean. A DBNull would raise an error here.
                AllowExport.Checked = dr1("AllowExport")
                TimeBasedAccessRequired.Checked = dr1("TimeBasedAccessRequired")
                HandshakeApprovalRequired.Checked = dr1("HandshakeApprovalRequired")
                PasswordResetEnabled.Checked = dr1("PasswordResetEnabled")
                ForcePasswordGenerator.Checked = dr1("ForcePasswordGenerator")
                HidePasswords.Checked = dr1("HidePasswords")
                ShowGuide.Checked = dr1("ShowGuide")

                PasswordStrengthComboBox.SelectedValue = dr1("PasswordStrengthPolicyID").ToString
                PasswordGeneratorComboBox.SelectedValue = dr1("PasswordGeneratorID").ToString
                CodePage.SelectedValue = dr1("CodePage").ToString

                ' A stored reuse count of "0" means the option is off. For example, a stored 10
                ' checks the box and shows "10". A stored 0 unchecks the box and shows the
                ' disabled default of 5.
                If dr1("PreventPasswordReuse").ToString <> "0" Then
                    PreventPasswordReuseCheckBox.Checked = True
                    PreventPasswordReuse.Text = dr1("PreventPasswordReuse").ToString
                    PreventPasswordReuse.Enabled = True
                Else
                    PreventPasswordReuseCheckBox.Checked = False
                    PreventPasswordReuse.Text = "5"
                    PreventPasswordReuse.Enabled = False
                End If

                AuthenticationType.SelectedValue = dr1("AuthenticationType").ToString
                ' Type "1" shows the authentication password panel. It fills the input through its
                ' value attribute with the stored password, so the field renders already filled.
                If AuthenticationType.SelectedValue = "1" Then
                    AuthPassword.Style("Display") = "block"
                    Password.Attributes.Add("value", dr1("AuthenticationPassword").ToString)
                Else
                    AuthPassword.Style("Display") = "none"
                End If

                ' Type "0" disables per-session authentication and clears it. Any other type takes
                ' the stored flag.
                If AuthenticationType.SelectedValue = "0" Then
                    AuthenticationPerSession.Enabled = False
                    AuthenticationPerSession.Checked = False
                Else
                    AuthenticationPerSession.Enabled = True
                    AuthenticationPerSession.Checked = dr1("AuthenticationPerSession")
                End If

                PreventExpiryDateModification.Checked = dr1("PreventExpiryDateModification")
                ' A stored value equal to False, which is zero for a number, leaves the reset
                ' option off with 0 in the disabled box. Otherwise the stored value is shown. For
                ' example, 30 checks the option and puts "30" in the box.
                If dr1("ResetExpiryDate") = False Then
                    ExpiryDateResetOption.Checked = False
                    ResetExpiryDate.Enabled = False
                    ResetExpiryDate.Text = 0
                Else
                    ExpiryDateResetOption.Checked = True
                    ResetExpiryDate.Enabled = True
                    ResetExpiryDate.Text = dr1("ResetExpiryDate")
                End If

                ' Same pattern for the fixed expiry setting: 0 means off. For example, a stored 45
                ' enables the box with "45".
                If dr1("SetExpiryDate") = 0 Then
                    SetExpiryDateOption.Checked = False
                    SetExpiryDate.Enabled = False
                    SetExpiryDate.Text = 0
                Else
                    SetExpiryDateOption.Checked = True
                    SetExpiryDate.Enabled = True
                    SetExpiryDate.Text = dr1("SetExpiryDate")
                End If

                PreventDragDrop.Checked = dr1("PreventDragDrop")
                PreventBadPasswordUse.Checked = dr1("PreventBadPasswordUse")
                ProvideAccessReason.Checked = dr1("ProvideAccessReason")
                ShowActiveDirectoryActions.Checked = dr1("ShowActiveDirectoryActions")


                ' Password Reset Related Sections
                EnablePasswordResetSchedule.Checked = dr1("EnablePasswordResetSchedule")

                ' The schedule is stored as hour and minute joined by a colon. For example,
                ' "02:30" selects hour "02" and minute "30". A value without a colon would fail on
                ' array(1).
                Dim array() As String = dr1("PasswordResetSchedule").Split(New Char() {":"c})
                AG_HourRadComboBox.SelectedValue = array(0)
                AG_MinuteRadComboBox.SelectedValue = array(1)
                AddDaysToExpiryDate.Text = dr1("AddDaysToExpiryDate")
            Next
        End If

        dt.Dispose()

        ' The width of 285 matches the preview being shown, which happens below whatever the
        ' source row held.
        ImageComboBox.Width() = "285"

        ' The preview image comes from the ImageUrl of the chosen source combo item, picked by the
        ' same empty-template test used for the query.
        If PasswordListTemplateID = "" Then
            NodeImage.ImageUrl = CopyPasswordList.SelectedItem.ImageUrl
        Else
            NodeImage.ImageUrl = CopyTemplate.SelectedItem.ImageUrl
        End If

        NodeImage.Visible = True

        Dim c As Integer = 0

        ' Selects the first image item whose URL equals the source item's URL and stops there. If
        ' nothing matches, the current combo selection is left as it was.
        For c = 0 To ImageComboBox.Items.Count - 1
            If PasswordListTemplateID = "" Then
                If ImageComboBox.Items(c).ImageUrl = CopyPasswordList.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(c).Selected = True
                    Exit For
                End If
            Else
                If ImageComboBox.Items(c).ImageUrl = CopyTemplate.SelectedItem.ImageUrl Then
                    ImageComboBox.Items(c).Selected = True
                    Exit For
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' "0" means no permissions template. Any real choice locks the copy-permissions list combo so
    ''' that permissions come from only one source.
    ''' </summary>
    Protected Sub CopyPermissionsTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsTemplate.SelectedIndexChanged
        If CopyPermissionsTemplate.SelectedValue.ToString <> "0" Then
            CopyPermissionsPasswordList.Enabled = False
        Else
            CopyPermissionsPasswordList.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the template handler: choosing a list to copy permissions from locks the template
    ''' combo, and "0" frees it again.
    ''' </summary>
    Protected Sub CopyPermissionsPasswordList_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles CopyPermissionsPasswordList.SelectedIndexChanged
        If CopyPermissionsPasswordList.SelectedValue.ToString <> "0" Then
            CopyPermissionsTemplate.Enabled = False
        Else
            CopyPermissionsTemplate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces the API key text box with a fresh value from the random password generator. Nothing
    ''' is saved here; the text box only holds the value until the page is submitted.
    ''' </summary>
    Protected Sub GenerateNewKeyButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GenerateNewKeyButton.Click
        Dim newKey As String = ""

        newKey = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        APIKey.Text = newKey
    End Sub

    ''' <summary>
    ''' Unchecking the schedule resets it to 00:00 and 90 days. Checking it leaves the current hour,
    ''' minute and day values as they are.
    ''' </summary>
    Protected Sub EnablePasswordResetSchedule_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EnablePasswordResetSchedule.CheckedChanged
        If EnablePasswordResetSchedule.Checked = False Then
            AG_HourRadComboBox.SelectedValue = "00"
            AG_MinuteRadComboBox.SelectedValue = "00"
            AddDaysToExpiryDate.Text = "90"
        End If
    End Sub

    ''' <summary>
    ''' Turning on password resets forces the account type and username columns on and switches the
    ''' schedule on. Setting Checked in code does not raise the schedule's own CheckedChanged
    ''' handler, so its fields are not reset.
    ''' </summary>
    Protected Sub PasswordResetEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PasswordResetEnabled.CheckedChanged
        If PasswordResetEnabled.Checked = True Then
            AccountTypeCheckBox.Checked = True
            UserNameCheckBox.Checked = True
            EnablePasswordResetSchedule.Checked = True

            ' Active Directory actions stay available only when the session allows them. Otherwise
            ' the option is forced off with an explanatory tooltip.
            If Session("AllowADActions") = False Then
                ShowActiveDirectoryActions.Enabled = False
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
            Else
                ShowActiveDirectoryActions.Enabled = True
            End If

            RadAjaxManager1.Alert("The Password List has been successfully configured for synchronization with other systems. Please refer the User Manual for more information regarding settings/scripts/permissions required for Password Resets.")
        Else
            ' Turning resets off clears the schedule flag and locks Active Directory actions,
            ' because they depend on resets being enabled.
            EnablePasswordResetSchedule.Checked = False
            ShowActiveDirectoryActions.Enabled = False
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."
        End If
    End Sub

    ''' <summary>
    ''' Linking to the template switches the form between the DisabledControls and EnableControls
    ''' states.
    ''' </summary>
    Protected Sub LinkToTemplate_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LinkToTemplate.CheckedChanged
        If LinkToTemplate.Checked = True Then
            DisabledControls()
        Else
            EnableControls()
        End If

        ' This check runs last, so for a private list it has the final say on the Active Directory
        ' actions checkbox for this request, whichever branch ran above.
        If Request.QueryString("private") = "true" Then
            ShowActiveDirectoryActions.Checked = False
            ShowActiveDirectoryActions.Enabled = False
        End If
    End Sub

End Class
