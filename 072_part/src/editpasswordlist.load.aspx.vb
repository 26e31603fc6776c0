Imports System.Reflection
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs the whole setup only on the first request, so postbacks keep what the user has typed.
    ''' Order matters here. PopulateFields must run before the checks further down, because those
    ''' checks read PrivatePasswordList.Checked, and PopulateFields sets that checkbox from the
    ''' stored record.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Writes the shared styling into the head literal, starting on a new line.
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' Security Checks - first, if user is trying to access page with a PasswordList ID that doesn't exist
            Dim dt_SecurityCheck As New DataTable

            ' The session flag is compared with the string "True". When it matches, the admin
            ' access query runs; otherwise the normal one runs. Both take a one-element array
            ' holding the list ID stored in the session.
            If Session("NavigatedFromAdministration") = "True" Then
                Dim Params_Admin(0) As String
                Params_Admin(0) = Session("PasswordListID")

                dt_SecurityCheck = Passwordstate.PasswordList.QueryPasswordListAccess_Admin(Params_Admin)
            Else
                Dim Params(0) As String
                Params(0) = Session("PasswordListID")

                dt_SecurityCheck = Passwordstate.PasswordList.QueryPasswordListAccess(Params)
            End If

            ' No access rows means the list ID could not be resolved. Before redirecting, the page
            ' path and method name are saved under "FunctionCall" in the session. The redirect
            ' passes False, so the request is not aborted and the rest of this method still runs.
            If dt_SecurityCheck.Rows.Count = 0 Then
                HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & MethodInfo.GetCurrentMethod().Name.ToString()
                Response.Redirect("/error/recordnotfound.aspx", False)
            Else
                ' Every returned row must carry permission "A". Any other value sends the user to
                ' the insufficient-permissions page. For example, rows with "A" and then "V"
                ' redirect on the second row.
                For Each dr As DataRow In dt_SecurityCheck.Rows
                    If dr("Permissions") <> "A" Then
                        Response.Redirect("/error/insufficientpermissions.aspx")
                    End If
                Next
            End If

            dt_SecurityCheck.Dispose()

            QueryPasswordStrengthPolicies()
            QueryPasswordGenerators()
            ' Fills the form from the stored record. The private, shared and export checks below
            ' read the controls it sets, so it must stay ahead of them.
            PopulateFields()

            PasswordList.Focus()

            ApplyPasswordListColumnSettings(Session("PasswordListID"), "", True, True)

            Populate_PasswordList_Combos()
            Populate_PasswordListTemplates_Combo()

            DetermineIfLinkedToTemplate()

            ' A private list cannot show Active Directory actions. This overrides whatever
            ' PopulateFields set, because it runs afterwards.
            If PrivatePasswordList.Checked Then
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.Enabled = False
            End If

            ' This block and the two that follow each disable the same five reset controls and
            ' show the notice image and label. They are not exclusive, so when several match, the
            ' label text of the last match remains. For example, a private list with private
            ' resets turned off, for a user who also lacks the reset feature, ends up showing the
            ' account message.
            If PrivatePasswordList.Checked And Session("APR_Private_Enabled") = False Then
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Enabled = False


                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled this feature for Private Password Lists.<br><br>"
                APR_Label.Visible = True
            End If

            ' Same as the block above, but for shared lists, decided by the negated private
            ' checkbox.
            If Not PrivatePasswordList.Checked And Session("APR_Shared_Enabled") = False Then
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Enabled = False

                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled this feature for Shared Password Lists.<br><br>"
                APR_Label.Visible = True
            End If

            If FeaturePermission.QueryFeaturesAccess("Enable Password Reset Option", Session("UserID")) = False Then
                PasswordResetEnabled.Enabled = False
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Enabled = False

                APR_Image.Visible = True
                APR_Label.Text = "Your Security Administrator(s) have disabled Password Resets for your account.<br><br>"
                APR_Label.Visible = True
            End If

            ' Without the "API Permissions" feature, the key box, every API checkbox and the key
            ' button are disabled and given the same tooltip. Clearing OnClientClick removes the
            ' button's client script, and the CSS class gives it the disabled look.
            If FeaturePermission.QueryFeaturesAccess("API Permissions", Session("UserID")) = False Then
                APIKey.Enabled = False
                API_RetrievePasswords.Enabled = False
                API_UpdatePasswords.Enabled = False
                API_AddPasswords.Enabled = False
                API_RetrieveHistory.Enabled = False

                API_ReturnBlankPasswords.Enabled = False
                API_ReturnBlankPasswordsGenericFields.Enabled = False

                APIKey.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                GenerateNewKeyButton.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_RetrievePasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_UpdatePasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_AddPasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_RetrieveHistory.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_ReturnBlankPasswords.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"
                API_ReturnBlankPasswordsGenericFields.ToolTip = "This feature has been disabled for your account by the Passwordstate Security Administrators"

                GenerateNewKeyButton.Enabled = False
                GenerateNewKeyButton.OnClientClick = Nothing
                GenerateNewKeyButton.CssClass = "stLink2_Disabled"
            End If

            ' APIs do not work for Private Password List via the Admin Area, so disabling that feature as well 
            If PrivatePasswordList.Checked And Session("NavigatedFromAdministration") = "True" Then
                ' The tab is found by its visible caption, so renaming the tab text would change
                ' which tab this finds.
                RadTabStrip1.FindTabByText("API Key").Enabled = False
            End If

            ' These needs to be set 
            Session("InheritingPermissions") = False
            ' The session flag was reset just above, so a value left from an earlier list does not
            ' carry over. Only shared lists are checked for permissions propagated from a
            ' top-level folder.
            If PrivatePasswordList.Checked = False Then
                Dim dt_topfolderproppermissions As New DataTable
                dt_topfolderproppermissions = Passwordstate.PasswordList.QueryTopFolderPropagatingPermissions(Session("PasswordListID"))

                If dt_topfolderproppermissions.Rows.Count = 0 Then
                    ' do nothing
                Else
                    ' Each row overwrites the session flag, so after the loop it holds the last
                    ' row's PropagatePermissions value.
                    For Each dr As DataRow In dt_topfolderproppermissions.Rows
                        Session("InheritingPermissions") = dr("PropagatePermissions") ' We set this from code behind

                        ' While the list inherits permissions, the copy-permissions combos are
                        ' cleared and locked, and the inheritance notice is shown. Time-based
                        ' access and handshake approval are unchecked and locked, because both
                        ' conflict with folder-inherited permissions.
                        If Session("InheritingPermissions") = True Then
                            CopyPermissionsTemplate.SelectedValue = ""
                            CopyPermissionsTemplate.Enabled = False

                            CopyPermissionsPasswordList.SelectedValue = ""
                            CopyPermissionsPasswordList.Enabled = False

                            PropPermissionsDiv2.Visible = True

                            TimeBasedAccessRequired.Checked = False
                            TimeBasedAccessRequired.Enabled = False
                            TimeBasedAccessRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"

                            HandshakeApprovalRequired.Checked = False
                            HandshakeApprovalRequired.Enabled = False
                            HandshakeApprovalRequired.ToolTip = "This feature cannot be used when the Password List is inheriting permissions from a top level Folder"
                        End If
                    Next
                End If

                dt_topfolderproppermissions.Dispose()
            End If

            ' Hides the authentication choice that does not match the site's mode: forms-based
            ' sites hide the Active Directory item, and other sites hide the forms item. The items
            ' are looked up by display text, so changing that text breaks the lookup.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = False
            Else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns to the admin passwords area when "ReturnToAdminArea" is the string "True". Otherwise
    ''' it returns to the password view, with RefreshTree=True in the query.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        If Session("ReturnToAdminArea") = "True" Then
            Response.Redirect("/admin/passwords")
        Else
            Response.Redirect("viewpasswords.aspx?RefreshTree=True")
        End If
    End Sub

    ''' <summary>
    ''' Loads the list's stored settings into the form controls, using the list ID held in the
    ''' session. The empty-result redirect passes False, so with zero rows the loop below simply
    ''' does not run. Each row overwrites the same controls, so only the last row's values remain.
    ''' </summary>
    Sub PopulateFields()
        Dim dt As New DataTable
        Dim Params(0) As String
        Params(0) = Session("PasswordListID")

        dt = Passwordstate.PasswordList.QueryPasswordLists(Params)

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & MethodInfo.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        End If

        For Each dr As DataRow In dt.Rows
            PasswordList.Text = dr("PasswordList").ToString
            Description.Text = dr("Description").ToString

            ' The stored guide HTML goes through HtmlSanitizer before it reaches the rich editor,
            ' which removes markup the sanitizer rejects.
            Dim sanitizer As New Ganss.XSS.HtmlSanitizer
            RadEditor1.Content = sanitizer.Sanitize(dr("Guide").ToString)

            APIKey.Text = dr("APIKey").ToString
            If dr("APIAllowedIPRanges") <> "" Then
                Dim IPRanges() As String = dr("APIAllowedIPRanges").Trim().Split(New Char() {","c})
                For Each item As Object In IPRanges
                    APIAllowedIPRanges.Text += (item.Trim() + ControlChars.Cr)
                Next
                APIAllowedIPRanges.Text = APIAllowedIPRanges.Text.TrimEnd(ControlChars.Cr)
            End If

            ' AuthorisedAPICalls is colon-separated and must have at least six parts, in this
            ' order: retrieve passwords, update, add, history, blank passwords, blank generic
            ' fields. Each part goes through CBool, so "True:False:True:False:False:False" checks
            ' only retrieve and add.
            Dim str() As String = dr("AuthorisedAPICalls").Split(New Char() {":"c})
            API_RetrievePasswords.Checked = CBool(str(0))
            API_UpdatePasswords.Checked = CBool(str(1))
            API_AddPasswords.Checked = CBool(str(2))
            API_RetrieveHistory.Checked = CBool(str(3))
            API_ReturnBlankPasswords.Checked = CBool(str(4))
            API_ReturnBlankPasswordsGenericFields.Checked = CBool(str(5))

            PopulateImageComboBox(dr("ImageFileName").ToString)

            PasswordStrengthComboBox.SelectedValue = dr("PasswordStrengthPolicyID")

            AllowExport.Checked = dr("AllowExport")
            TimeBasedAccessRequired.Checked = dr("TimeBasedAccessRequired")
            HandshakeApprovalRequired.Checked = dr("HandshakeApprovalRequired")
            PasswordResetEnabled.Checked = dr("PasswordResetEnabled")

            ForcePasswordGenerator.Checked = dr("ForcePasswordGenerator")
            HidePasswords.Checked = dr("HidePasswords")
            ShowGuide.Checked = dr("ShowGuide")

            ' Holds a second copy of the loaded reset flag beside the visible checkbox.
            HD_PasswordResetEnabled.Checked = dr("PasswordResetEnabled")

            CodePage.SelectedValue = dr("CodePage").ToString
            AuthenticationType.SelectedValue = dr("AuthenticationType").ToString

            ' Type "1" shows the password panel and puts the stored password into the input's
            ' value attribute rather than its Text. Any other type hides the panel.
            If AuthenticationType.SelectedValue = "1" Then
                AuthPassword.Style("Display") = "block"
                Password.Attributes.Add("value", dr("AuthenticationPassword").ToString)
            Else
                AuthPassword.Style("Display") = "none"
            End If

            ' With type "0", the per-session option is cleared and locked. Every other type
            ' enables it and restores the stored flag.
            If AuthenticationType.SelectedValue = "0" Then
                AuthenticationPerSession.Enabled = False
                AuthenticationPerSession.Checked = False
            Else
                AuthenticationPerSession.Enabled = True
                AuthenticationPerSession.Checked = dr("AuthenticationPerSession")
            End If

            PreventExpiryDateModification.Checked = dr("PreventExpiryDateModification")

            ' A stored 0 means the reset option is off: the checkbox is cleared, and the box is
            ' disabled and shows 0. A stored 90 checks the option, enables the box and shows 90.
            If dr("ResetExpiryDate") = 0 Then
                ExpiryDateResetOption.Checked = False
                ResetExpiryDate.Enabled = False
                ResetExpiryDate.Text = 0
            Else
                ExpiryDateResetOption.Checked = True
                ResetExpiryDate.Enabled = True
                ResetExpiryDate.Text = dr("ResetExpiryDate")
            End If

            ' Same zero-means-off rule as the reset expiry value above.
            If dr("SetExpiryDate") = 0 Then
                SetExpiryDateOption.Checked = False
                SetExpiryDate.Enabled = False
                SetExpiryDate.Text = 0
            Else
                SetExpiryDateOption.Checked = True
                SetExpiryDate.Enabled = True
                SetExpiryDate.Text = dr("SetExpiryDate")
            End If

            PreventDragDrop.Checked = dr("PreventDragDrop")
            PreventBadPasswordUse.Checked = dr("PreventBadPasswordUse")
            ProvideAccessReason.Checked = dr("ProvideAccessReason")

            ' Active Directory actions are offered only when the session allows them and the
            ' list's reset flag is not the string "False". In the other cases the checkbox is
            ' locked off, with a tooltip explaining why.
            If Session("AllowADActions") = False Then
                ShowActiveDirectoryActions.Enabled = False
                ShowActiveDirectoryActions.Checked = False
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)"
            Else
                If dr("PasswordResetEnabled") = "False" Then
                    ShowActiveDirectoryActions.Enabled = False
                    ShowActiveDirectoryActions.Checked = False
                    ShowActiveDirectoryActions.ToolTip = "This option is only available if the 'Enable Password Resets' option is checked."
                Else
                    ShowActiveDirectoryActions.Enabled = True
                    ShowActiveDirectoryActions.Checked = dr("ShowActiveDirectoryActions")
                End If
            End If

            EnablePasswordResetSchedule.Checked = dr("EnablePasswordResetSchedule")
            ' Keeps a second checkbox holding the schedule state as loaded, next to the one the
            ' user can change.
            EnablePasswordResetScheduleOriginal.Checked = dr("EnablePasswordResetSchedule")

            ' The schedule is stored as "hour:minute" and must contain a colon. For example,
            ' "02:30" selects "02" in the hour combo and "30" in the minute combo; each value has
            ' to match an existing combo item.
            Dim strArr() As String = dr("PasswordResetSchedule").Split(New Char() {":"c})
            AG_HourRadComboBox.SelectedValue = strArr(0)
            AG_MinuteRadComboBox.SelectedValue = strArr(1)

            AddDaysToExpiryDate.Text = dr("AddDaysToExpiryDate")

            ' A stored "0" turns reuse prevention off, and the box is then disabled with a default
            ' of 5. A stored "10" checks the option, enables the box and shows 10.
            If dr("PreventPasswordReuse").ToString <> "0" Then
                PreventPasswordReuseCheckBox.Checked = True
                PreventPasswordReuse.Text = dr("PreventPasswordReuse").ToString
                PreventPasswordReuse.Enabled = True
            Else
                PreventPasswordReuseCheckBox.Checked = False
                PreventPasswordReuse.Text = "5"
                PreventPasswordReuse.Enabled = False
            End If

            ' Export is locked for private lists when the session disallows exporting them. The
            ' private checkbox is disabled in both branches, so the list type is shown but cannot
            ' be changed here. Private lists also lose time-based access, handshake approval and
            ' both copy-permissions options.
            If dr("PrivatePasswordList") = True Then

                If Session("ExportPrivatePasswordLists") = False Then
                    AllowExport.Checked = False
                    AllowExport.Enabled = False
                    AllowExport.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                    AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                End If

                MarkAsPrivateDiv.Visible = True
                PrivatePasswordList.Checked = True
                PrivatePasswordList.Enabled = False

                TimeBasedAccessRequired.Checked = False
                TimeBasedAccessRequired.Enabled = False

                HandshakeApprovalRequired.Checked = False
                HandshakeApprovalRequired.Enabled = False

                SharedPrivateLabel.Text = "This is a Private Password List"

                CopyPermissionsTemplate.Enabled = False
                CopyPermissionsTemplate.ToolTip = "This feature is not available for Private Password Lists"

                CopyPermissionsPasswordList.Enabled = False
                CopyPermissionsPasswordList.ToolTip = "This feature is not available for Private Password Lists"
            Else

                ' For shared lists, export is locked when the session disallows exporting shared
                ' lists.
                If Session("ExportSharedPasswordLists") = False Then
                    AllowExport.Checked = False
                    AllowExport.Enabled = False
                    AllowExport.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                    AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate"
                End If

                PrivatePasswordList.Checked = False
                PrivatePasswordList.Enabled = False

                MarkAsPrivateDiv.Visible = True
                SharedPrivateLabel.Text = "This is a Shared Password List"
            End If


        Next

        dt.Dispose()

    End Sub

End Class
