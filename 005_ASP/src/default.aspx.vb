' Runs a user preferences page. On the first request, Page_Load fills Session through the query
' helpers, copies the settings, keys and policy locks into controls, and then removes the secrets
' from Session. Later postback handlers change only control state: they regenerate PINs, keys and
' QR codes, toggle masked fields and rebind the tree and the ignored-URL grid. SavePreferences
' then writes the ScramblePad PIN and one large UpdateUserPreferences call. Secret fields survive
' postbacks only through ViewState and the "value" attribute, so the load steps must run before
' the removals and masking that follow them.
Imports Passwordstate
Imports Passwordstate.BrowserExtension
Imports Passwordstate.User
Imports System.Text.RegularExpressions
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Drawing
Imports System.Globalization
Imports Passwordstate.Common
Imports Passwordstate.RandomPassword
Imports System.Web
Imports Passwordstate.Authenticate
Imports Passwordstate.PasswordList
Imports Passwordstate.PasswordListTemplate
Imports Passwordstate.FeaturePermission

Partial Class preferences_default
    Inherits System.Web.UI.Page

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Everything here runs only on the first request. Postbacks keep control values through
    ''' ViewState, so Session values changed later are not reapplied to the controls unless the page
    ''' is reloaded.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            'QuerySessionStatus to determine if we are coming out of ReadOnly Mode 
            QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = vbNewLine & ReturnCSSStyling()

            ' The settings read below come from Session. Forms-based users get them from
            ' QueryUserSettings, and all other users get them from an AD lookup keyed on UserID.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                QueryUserSettings()
            Else
                QueryADAuthenticationDetails(HttpContext.Current.Session("UserID"), False, False)
            End If

            ' This call runs before the secret fields are read from Session further down
            ' (SeparatePassword, ScramblePadPin, MobileAccessPin, RemoteSessionAPIKey,
            ' OTPSecretKey). The Session.Remove block near the end of this method then clears
            ' those items.
            QueryUsersPasswordsKeys(HttpContext.Current.Session("UserID"))

            ' BindTreeViewToDataSet reads RememberLastPasswordList from Session, not from the
            ' radio list, so it does not depend on the assignment that follows.
            BindTreeViewToDataSet(RadTreeView1)
            RememberLastPasswordList.SelectedValue = Session("RememberLastPasswordList")
            HideNodes.SelectedValue = Session("HideNodes")
            NavTreeNodeLimit.Text = Session("NavTreeNodeLimit")

            ' In remember-last mode SavePreferences takes the list ID from
            ' Session("HP_PasswordListID"), so the tree is locked here.
            ' RememberLastPasswordList_SelectedIndexChanged applies the same rule when the choice
            ' changes.
            If Session("RememberLastPasswordList") = "True" Then
                RadTreeView1.Enabled = False
            End If
            CollapseTree.SelectedValue = Session("CollapseTree")

            ' The combo must be filled before the stored culture is selected below, or that
            ' selection has no matching item.
            PopulateLocaleCombobox()

            RadioButtonList1.SelectedValue = Session("PasswordVisibility")
            AutoGenerateRadio.SelectedValue = Session("AutoGeneratePasswords")
            EnableSearchStickiness.SelectedValue = Session("EnableSearchStickiness")
            SortPasswordListGrids.SelectedValue = Session("SortPasswordListGrids")
            SortHomeFolderGrids.SelectedValue = Session("SortHomeFolderGrids")

            ' The templates are loaded before the policy slots and the default assignments further
            ' down select template IDs in these two combos.
            Populate_PasswordListTemplates_Combo()

            If Session("UserCultureInfo").ToString <> "" Then
                LocaleComboBox.SelectedValue = Session("UserCultureInfo")
            End If

            If Session("ShowActionsToolbar").ToString <> "" Then
                ShowActionsToolbar.SelectedValue = Session("ShowActionsToolbar")
            End If

            ClickToOpenNavMenu.SelectedValue = Session("ClickToOpenNavMenu")

            NavigationMenuType.SelectedValue = Session("UserNavigationMenuType")

            ' An empty base colour together with an empty background colour means the system-wide
            ' theme. SavePreferences writes exactly two empty strings whenever MyOwn is not
            ' chosen, so the two sides stay consistent.
            If Session("UserBaseColor") = "" And Session("UserBackgroundColor") = "" Then
                BaseColorPalette.Enabled = False
                BasePalettePreview.Enabled = False
                BackgroundColorPalette.Enabled = False
                BackgroundPalettePreview.Enabled = False
                ChooseColorTheme.SelectedValue = "SystemWide"
            Else
                ' FromHtml accepts the stored HTML colour form, for example "#3366cc", and the
                ' same form comes back from ColorTranslator.ToHtml on save.
                BasePalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(Session("UserBaseColor"))
                BackgroundPalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(Session("UserBackgroundColor"))
                ChooseColorTheme.SelectedValue = "MyOwn"
            End If

            AuthenticationOption.SelectedValue = Session("AuthenticationOption")
            TempPinCodeEmailAddress.Text = Session("TempPinCodeEmailAddress")
            SecurIDUserID.Text = Session("SecurIDUserID")
            AuthAnvilUsername.Text = Session("AuthAnvilUsername")
            DuoUsername.Text = Session("DuoUserName")
            SafeNetUserName.Text = Session("SafeNetUserName")
            RADIUSUserName.Text = Session("RADIUSUserName")
            OTPType.SelectedValue = Session("OTPType")
            TOTPTimeStep.Text = Session("TOTPTimeStep")
            TOTPClockDrift.Text = Session("TOTPClockDrift")
            HOTPUserCounter.Text = Session("HOTPUserCounter")
            HOTPOTPDigits.Text = Session("HOTPOTPDigits")
            OTPBarcode.Visible = False

            If Session("OTPSecretKey") = "" Then
            Else
                ' A TextBox in Password mode does not render its Text. The key is therefore
                ' written to the "value" attribute so the masked field still posts it back on
                ' save, and to Text for the QR code below.
                OTPSecretKey.Attributes.Add("value", Session("OTPSecretKey").ToString)
                OTPSecretKey.Text = Session("OTPSecretKey").ToString
                OTPSecretKey.TextMode = TextBoxMode.Password

                Dim appName As String = "Passwordstate-" & Session("UserID")
                appName = appName.Replace("\", "-")
                Dim qrCodeText As String = ""

                ' Types "0" and "2" both build a totp URI, and "1" builds a hotp URI. Type "2"
                ' leaves out the period parameter, and further down its time step is forced to 30.
                Select Case OTPType.SelectedValue
                    Case "0"
                        qrCodeText = String.Format("otpauth://totp/{0}?secret={1}&period={2}", appName, OTPSecretKey.Text, TOTPTimeStep.Text)
                    Case "1"
                        qrCodeText = String.Format("otpauth://hotp/{0}?secret={1}&period={2}", appName, OTPSecretKey.Text, TOTPTimeStep.Text)
                    Case "2"
                        qrCodeText = String.Format("otpauth://totp/{0}?secret={1}", appName, OTPSecretKey.Text)
                End Select

                OTPBarcode.Text = qrCodeText
                ' These QR settings (error correction M, byte mode, version 6, SVG/VML output, dot
                ' size 5) are repeated in GenerateOTPSecretButton_Click and for RadBarcode1. Keep
                ' all copies in step so every code renders the same way.
                OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Barcode.Modes.ErrorCorrectionLevel.M
                OTPBarcode.QRCodeSettings.Mode = Barcode.Modes.CodeMode.Byte
                OTPBarcode.QRCodeSettings.Version = 6
                OTPBarcode.OutputType = BarcodeOutputType.SVG_VML
                OTPBarcode.QRCodeSettings.DotSize = 5
            End If

            ' Time-step and drift fields apply to the totp types, and counter and digit fields
            ' apply to hotp. OTPType_SelectedIndexChanged repeats this rule for changes, so both
            ' places must stay in step.
            If OTPType.SelectedValue = "0" Or OTPType.SelectedValue = "2" Then
                TOTPTimeStep.Enabled = True
                TOTPClockDrift.Enabled = True
                HOTPUserCounter.Enabled = False
                HOTPOTPDigits.Enabled = False
            Else
                TOTPTimeStep.Enabled = False
                TOTPClockDrift.Enabled = False
                HOTPUserCounter.Enabled = True
                HOTPOTPDigits.Enabled = True
            End If

            ' The forced value takes effect after the QR text is built. That does not change the
            ' code for type "2", whose URI carries no period.
            If OTPType.SelectedValue = "2" Then
                TOTPTimeStep.Text = "30"
            End If

            ' As with the OTP key, the masked box gets its value through the attribute so it posts
            ' back on save. The Session copy is dropped at once.
            SeparatePassword.Attributes.Add("value", Session("SeparatePassword").ToString)
            Session.Remove("SeparatePassword")

            ' Only the length hint is shown. ValidateScrambleDetails enforces the same Session
            ' value when a ScramblePad option is chosen.
            ScramblePadMinPinLength.Text = "(Minimum length is : " & Session("ScramblePadMinPinLength") & ")"
            If Session("ScramblePadPin") <> "" Then ScramblePadPin.Text = Session("ScramblePadPin")

            ' Forms-based users see the AD options relabelled as forms options, and the manual AD
            ' and separate-password entries hidden. Items are found by their exact display text,
            ' so any later lookup must use the new label once an item has been renamed.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False
            End If

            ' A query string of SelectedTab=Email Notifications opens the fourth tab. The strip
            ' and the multipage are set to the same index so the visible page matches the selected
            ' tab.
            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                RadTabStrip1.SelectedIndex = 3
                Me.RadMultiPage1.SelectedIndex = 3
            End If

            'Stop non-domain based accounts from using the passthrough AD Authentication Options
            Dim NonDomainUser As Boolean = False

            If HttpContext.Current.Session("FormsBasedAuthentication") = False Then
                If Not Session("UserID").ToString.Contains("\") Then
                    NonDomainUser = True
                Else
                    NonDomainUser = False
                End If
            Else
                NonDomainUser = False
            End If

            ' Non-domain accounts and sessions where ADAnonymousEnabled is True are limited to the
            ' system-wide setting and the manual AD variants, because passthrough options need a
            ' domain identity.
            If NonDomainUser Or Session("ADAnonymousEnabled") = True Then
                AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings").Enabled = True
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False
            End If

            ' With no stored key, or a database null, only GenerateButton stays usable, so the
            ' user cannot show or clear a key that does not exist.
            If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
                ShowButton.Enabled = False
                ClearButton.Enabled = False
                RadBarcode1.Visible = False
            Else
                Dim objGoogleMFA As New TwoFactor.GoogleTOTP()

                ' Set the Key in the text box
                HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(CType(Session("GoogleTFSecretKey"), Byte()))

                ' Set the Barcode
                Dim appName As String = "Passwordstate-" & Session("UserID")
                ' This builds the same account label as the OTP code above, so both authenticator
                ' entries use the same naming.
                appName = appName.Replace("\", "-")
                Dim qrCodeText As String = String.Format("otpauth://totp/{0}?secret={1}", appName, HiddenGoogleSecretKey.Text)
                RadBarcode1.Text = qrCodeText
                RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Barcode.Modes.ErrorCorrectionLevel.M
                RadBarcode1.QRCodeSettings.Mode = Barcode.Modes.CodeMode.Byte
                RadBarcode1.QRCodeSettings.Version = 6
                RadBarcode1.OutputType = BarcodeOutputType.SVG_VML
                RadBarcode1.QRCodeSettings.DotSize = 5
                Dim indexOfQuestionMark As Integer = RadBarcode1.Text.IndexOf("?")
                ' This recovers the secret from the URI by skipping the 8 characters of
                ' "?secret="; for example, with '?' at index 20 the key starts at index 28 and
                ' runs to the end of the text.
                Dim GoogleKey As String = RadBarcode1.Text.Substring(indexOfQuestionMark + 8, RadBarcode1.Text.Length - indexOfQuestionMark - 8)
                ' SecretKey shows one asterisk per key character, while HiddenGoogleSecretKey
                ' keeps the real key for ShowButton_Click to reveal.
                SecretKey.Text = MaskPassword(GoogleKey)
                HiddenGoogleSecretKey.Text = GoogleKey
                ' The code stays hidden until Show is pressed. Generate is disabled because a key
                ' already exists, and it must be cleared first.
                RadBarcode1.Visible = False
                GenerateButton.Enabled = False
            End If

            MobileHomePage.SelectedValue = Session("MobileHomePage")
            MobileMaxRecords.Text = Session("MobileMaxRecords")
            MobileAccessPinCodeLength.Text = "(Minimum length is : " & Session("MobileAccessPinCodeLength") & ")"
            MobileAccessPin.Text = Session("MobileAccessPin")

            ' Any mobile authentication option other than "0" makes the PIN unused, so editing and
            ' generating it are blocked and an alert explains why.
            If Session("MobileAuthenticationOption") <> "0" Then
                MobileAccessPin.Enabled = False
                GenerateMobilePinButton.Enabled = False
                MobilePinNumberAlert.Visible = True
            End If

            RemoteSessionAPIKey.Text = Session("RemoteSessionAPIKey")

            Dim UserAccountPolicy As Boolean = False
            ' The policy string is split on "¿" into positional slots. Each slot read here must
            ' exist, which means at least 28 entries, or indexing raises an exception.
            Dim UserAccountPolicyValues As String() = HttpContext.Current.Session("UserAccountPolicyValues").ToString.Split("¿")

            ' Each slot follows the same rule. A non-empty value locks the matching control, shows
            ' its alert and sets UserAccountPolicy, which turns on the shared policy label at the
            ' end.
            If UserAccountPolicyValues(0) <> "" Then
                RadioButtonList1.Enabled = False
                PasswordVisibilityAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(1) <> "" Then
                AutoGenerateRadio.Enabled = False
                AutoGeneratePasswordAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(2) <> "" Then
                EnableSearchStickiness.Enabled = False
                EnableSearchStickinessAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(3) <> "" Then
                ShowActionsToolbar.Enabled = False
                ShowActionsToolbarAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(4) <> "" Then
                ClickToOpenNavMenu.Enabled = False
                ClickToOpenNavMenuAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(5) <> "" Then
                LocaleComboBox.Enabled = False
                LocaleAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(6) <> "" Then
                AuthenticationOption.Enabled = False
                AuthenticationOptionAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(7) <> "" Then
                NavigationMenuType.Enabled = False
                NavigationMenuTypeAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(8) <> "" Then
                BasePalettePreview.Enabled = False
                BaseColorPalette.Enabled = False
                ColorThemeAlert1.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(9) <> "" Then
                BackgroundPalettePreview.Enabled = False
                BackgroundColorPalette.Enabled = False
                ColorThemeAlert2.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(16) <> "" Then
                SortPasswordListGrids.Enabled = False
                SortPasswordListGridsAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(23) <> "" Then
                SortHomeFolderGrids.Enabled = False
                SortHomeFolderGridsAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(24) <> "" Then
                MobileHomePage.Enabled = False
                MobileHomePageAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(25) <> "" Then
                MobileMaxRecords.Enabled = False
                MobileMaxRecordsAlert.Visible = True
                UserAccountPolicy = True
            End If

            If UserAccountPolicyValues(26) <> "" Then
                ' A policy template overrides the user's own choice in Session. The later default
                ' assignments therefore reselect the policy value, and the disabled combo cannot
                ' change it.
                Session("DefaultPasswordListTemplate") = UserAccountPolicyValues(26)
                DefaultPasswordListTemplateAlert.Visible = True
                UserAccountPolicy = True
                DefaultPasswordListTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
                DefaultPasswordListTemplate.Enabled = False
            End If

            If UserAccountPolicyValues(27) <> "" Then
                Session("DefaultPasswordListTemplatePermissions") = UserAccountPolicyValues(27)
                DefaultPasswordListTemplatePermissionsAlert.Visible = True
                UserAccountPolicy = True
                DefaultPasswordListTemplatePermissions.SelectedValue = Session("DefaultPasswordListTemplatePermissions")
                DefaultPasswordListTemplatePermissions.Enabled = False
            End If

            If UserAccountPolicy = True Then
                UserAccountPolicyLabel.Visible = True
            End If

            ' These assignments run after the policy block, so they reselect the value that a
            ' policy slot may have placed in Session.
            DefaultPasswordListTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
            DefaultPasswordListTemplatePermissions.SelectedValue = Session("DefaultPasswordListTemplatePermissions")

            ' With mobile access switched off, the mobile section is swapped for a notice, and
            ' every mobile input and the PIN generator are disabled.
            If Session("MobileAccessEnabled") = "False" Then
                Me.MobileAccessEnabledDIV.Visible = False
                Me.MobileAccessDisabledDIV.Visible = True
                MobileHomePage.Enabled = False
                MobileMaxRecords.Enabled = False
                MobileAccessPin.Enabled = False
                GenerateMobilePinButton.Enabled = False
                GenerateMobilePinButton.ToolTip = "Disabled by your Passwordstate Security Administrator(s)"
            End If

            ' A system-wide setting wins over the user's own. The system value is shown, the
            ' control is locked and BrowserSystemSettingsApplied is displayed; otherwise the
            ' user's stored value is loaded.
            If Session("BEAutoLogoutAfterClose") = "True" Then
                BEAutoLogoutAfterClose.SelectedValue = True
                BEAutoLogoutAfterClose.Enabled = False
                BrowserSystemSettingsApplied.Visible = True
            Else
                BEAutoLogoutAfterClose.SelectedValue = Session("User_BEAutoLogoutAfterClose")
            End If

            ' Any value other than "0" is treated as a system-wide idle setting. It replaces the
            ' user's value and locks the box.
            If Session("BEAutoLogoutIdle") <> "0" Then
                BEAutoLogoutIdle.Text = Session("BEAutoLogoutIdle")
                BEAutoLogoutIdle.Enabled = False
                BrowserSystemSettingsApplied.Visible = True
            Else
                BEAutoLogoutIdle.Text = Session("User_BEAutoLogoutIdle")
            End If

            ' Both helpers return strings, so the tabs are hidden only when they return exactly
            ' "False".
            If QueryIfUserAllowedToUseExtension(Session("UserID")) = "False" Then
                RadTabStrip1.FindTabByText("Browser Extension").Visible = False
            End If

            If QueryFeaturesAccess("Remote Session Credentials", Session("UserID")) = "False" Then
                RadTabStrip1.FindTabByText("Remote Session Launcher").Visible = False
            End If

            ' All secrets copied from Session into controls are dropped here. From now on the page
            ' holds them only in the rendered fields and ViewState. For an impersonating administrator,
            ' the two PINs go back into Session below.
            Session.Remove("SeparatePassword")
            Session.Remove("ScramblePadPin")
            Session.Remove("MobileAccessPin")
            Session.Remove("APIKey")
            Session.Remove("RemoteSessionAPIKey")
            Session.Remove("OTPSecretKey")

            If Session("ImpersonatingUser") = "True" Then
                ' An impersonating administrator can still see these tabs but cannot open them.
                RadTabStrip1.FindTabByText("Browser Extension").Enabled = False
                RadTabStrip1.FindTabByText("Remote Session Launcher").Enabled = False
                ' This masking runs after the PINs were loaded, so an impersonating administrator
                ' sees only the PIN length, never the digits. The PINs stay in Session for the save.
                Session("MobileAccessPin") = MobileAccessPin.Text
                Session("ScramblePadPin") = ScramblePadPin.Text
                If MobileAccessPin.Text <> "" Then MobileAccessPin.Text = MaskPassword(MobileAccessPin.Text)
                If ScramblePadPin.Text <> "" Then ScramblePadPin.Text = MaskPassword(ScramblePadPin.Text)
            End If

            ' When PassiveNode is True, saving and PIN generation are turned off. OnClientClick is
            ' cleared as well, so no client script runs from the disabled buttons.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"

                GeneratePinButton.Visible = False
                GenerateMobilePinButton.Enabled = False
                GenerateMobilePinButton.ToolTip = "Disabled when using the High Availability instance of Passwordstate"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each menu item's Value packs two fields separated by "¿", and both are passed to
    ''' DeleteIgnoredURL. Only the "Delete" text is handled, and the grid is rebound afterwards so
    ''' the row disappears.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        Dim value As String = e.Item.Value.ToString
        Dim Values As String() = value.Split("¿")
        Dim [option] As String = e.Item.Text

        Select Case [option]
            Case "Delete"
                DeleteIgnoredURL(Values(0), Values(1))
                RadGrid1.Rebind()
        End Select
    End Sub

    ''' <summary>
    ''' Rebind calls from the add and delete handlers trigger this event, so the grid always reloads
    ''' the current list for the session user.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal sender As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = QueryIgnoredURLs(Session("UserID"))
    End Sub

    ''' <summary>
    ''' Empty input is ignored. After adding, the box is cleared and the grid is rebound to show the
    ''' new entry.
    ''' </summary>
    Protected Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If URL.Text <> "" Then
            AddIgnoredURL(URL.Text, Session("UserID"), "0", "False")
            URL.Text = ""
            RadGrid1.Rebind()
        End If
    End Sub

    ''' <summary>
    ''' The tree is built as a flat list of ID and parent pairs under a synthetic root with ID 0.
    ''' The control then nests the list from those pairs, and a second pass over the same rows sets
    ''' selection, tooltips, icons and expansion per node.
    ''' </summary>
    Public Sub BindTreeViewToDataSet(ByVal treeView As RadTreeView)
        Dim PasswordListsDataTable As New DataTable
        PasswordListsDataTable = QueryPasswordListsNavTree(String.Empty, False, "False", Session("NavTreeNodeLimit"))

        ' Add the root node 
        Dim passwordListList As New List(Of SiteDataItem)
        ' The root has ID 0 and parent 0. Every top-level or orphaned list is attached to this
        ' node.
        passwordListList.Add(New SiteDataItem(0, 0, "Passwords Home"))

        ' adding site items
        If PasswordListsDataTable.Rows.Count = 0 Then
            ' do nothing
        Else
            For Each row As DataRow In PasswordListsDataTable.Rows
                ' An empty parent, a parent of 0, or a parent ID that is missing from the result
                ' attaches the list to the root. For example, list 5 with parent 9 goes under the
                ' root when no row has PasswordListID 9, so it is not dropped from the tree.
                If row("ParentListID").ToString <> "" Then
                    If CInt(row("ParentListID").ToString) = 0 Then
                        ' List names are HTML-encoded because the tree renders node text as
                        ' markup.
                        passwordListList.Add(New SiteDataItem(row("PasswordListID"), 0, HttpUtility.HtmlEncode(row("PasswordList"))))
                    Else
                        If ParentNodeExists(PasswordListsDataTable, row("ParentListID")) Then
                            passwordListList.Add(New SiteDataItem(row("PasswordListID"), row("ParentListID"), HttpUtility.HtmlEncode(row("PasswordList"))))
                        Else
                            passwordListList.Add(New SiteDataItem(row("PasswordListID"), 0, HttpUtility.HtmlEncode(row("PasswordList"))))
                        End If
                    End If
                Else
                    passwordListList.Add(New SiteDataItem(row("PasswordListID"), 0, HttpUtility.HtmlEncode(row("PasswordList"))))
                End If
            Next
        End If

        ' ID is both the parent key and the node value, which lets FindNodeByValue locate nodes by
        ' their PasswordListID string.
        treeView.DataTextField = "Text"
        treeView.DataFieldID = "ID"
        treeView.DataFieldParentID = "ParentID"
        treeView.DataValueField = "ID"

        treeView.DataSource = passwordListList
        treeView.DataBind()

        'Expand the root node, and select the remembered password list where applicable
        Dim node As RadTreeNode = treeView.FindNodeByValue("0")
        node.ImageUrl = "~/images/nav-osc.png"

        If Session("RememberLastPasswordList") = "False" Then
            node.Selected = True
        End If

        node.Expanded = True

        For Each row As System.Data.DataRow In PasswordListsDataTable.Rows
            ' Each row is looked up again by its ID as a string, matching DataValueField = "ID".
            node = treeView.FindNodeByValue(CType(row("PasswordListID"), String))
            If Session("RememberLastPasswordList") = "False" Then
                If Session("HP_PasswordListID") = row("PasswordListID") Then
                    node.Selected = True
                End If
            End If

            node.ToolTip = row("Description")

            If row("Folder").ToString = "True" Then
                node.ImageUrl = "~/images/folder_i.png"
            Else
                If row("ImageFileName").ToString <> "" Then
                    node.ImageUrl = "~/images/LookupImages/" & row("ImageFileName").ToString
                Else
                    node.ImageUrl = "~/images/bullet_key.png"
                End If
            End If

            ' Only the exact string "False" collapses a node. Any other value, including an empty
            ' one, leaves it expanded.
            If row("Expanded").ToString = "False" Then
                node.Expanded = False
            Else
                node.Expanded = True
            End If
        Next

        PasswordListsDataTable.Dispose()
    End Sub

    ''' <summary>
    ''' This is a linear scan that compares IDs as strings, so each call reads the whole table. It
    ''' returns False for an ID that no row carries.
    ''' </summary>
    Function ParentNodeExists(ByVal dataTable As DataTable, ByVal ParentListID As String) As Boolean
        Dim nodeExists As Boolean = False

        For Each row As DataRow In dataTable.Rows
            If ParentListID = row("PasswordListID").ToString Then
                nodeExists = True
            End If
        Next

        Return nodeExists
    End Function

    ''' <summary>
    ''' This mirrors the load-time rule. Leaving remember-last mode re-enables the tree and selects
    ''' the root, and entering it clears the tree selection because the list will come from Session.
    ''' </summary>
    Protected Sub RememberLastPasswordList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RememberLastPasswordList.SelectedIndexChanged
        If RememberLastPasswordList.SelectedValue = "False" Then
            Me.RadTreeView1.Enabled = True
            Me.RadTreeView1.Nodes(0).Selected = True
        Else
            Me.RadTreeView1.Enabled = False
            Me.RadTreeView1.UnselectAllNodes()
        End If
    End Sub

    ''' <summary>
    ''' This path saves and keeps the user on the page. The flag reaches the client through
    ''' PreferencesSaved.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        SavePreferences(False)
    End Sub

    ''' <summary>
    ''' This path saves and passes True to the client script so the page can close after saving.
    ''' </summary>
    Protected Sub SaveCloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCloseButton.Click
        SavePreferences(True)
    End Sub

    ''' <summary>
    ''' Runs the checks first. Then it writes the ScramblePad PIN through its own call, and the
    ''' remaining settings through one UpdateUserPreferences call in a fixed argument order. Nothing
    ''' is written when the ScramblePad check fails, and only the PIN is written when the OTP key
    ''' check stops the main update.
    ''' </summary>
    Public Sub SavePreferences(ByVal Redirect As Boolean)
        Dim userBaseColor As String = ""
        Dim userBackgroundColor As String = ""

        ' Custom colours are saved only for MyOwn. Otherwise both stay empty, which Page_Load
        ' reads back as the system-wide theme.
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            userBaseColor = System.Drawing.ColorTranslator.ToHtml(BasePalettePreview.SelectedColor)
            userBackgroundColor = System.Drawing.ColorTranslator.ToHtml(BackgroundPalettePreview.SelectedColor)
        End If

        If ValidateScrambleDetails() Then

            ' An impersonating administrator sees the PINs masked: a box that still holds its mask
            ' keeps the stored PIN.
            Dim ScramblePadPinValue As String = If(Session("ImpersonatingUser") = "True" AndAlso ScramblePadPin.Text = MaskPassword(Session("ScramblePadPin")), Session("ScramblePadPin"), ScramblePadPin.Text)
            ' For example, a stored PIN of 4821 is shown as ****. If the box still reads ****,
            ' 4821 is saved; any other text is saved as typed.
            Dim MobileAccessPinValue As String = If(Session("ImpersonatingUser") = "True" AndAlso MobileAccessPin.Text = MaskPassword(Session("MobileAccessPin")), Session("MobileAccessPin"), MobileAccessPin.Text)

            ' An empty box clears the stored PIN, even for an impersonating administrator.
            If ScramblePadPin.Text = "" Then
                UpdateScramblePadPin("", Session("UserID"))
            Else
                UpdateScramblePadPin(ScramblePadPinValue, Session("UserID"))
            End If

            ' Turning search stickiness off also drops the remembered search term, so no old
            ' filter is applied.
            If EnableSearchStickiness.SelectedValue = "False" Then
                Session("RadFilter_SearchTerm") = ""
            End If

            Dim PasswordListID As String = ""
            ' In remember-last mode the list last visited (HP_PasswordListID) is stored, and
            ' otherwise the node picked in the tree is stored.
            If RememberLastPasswordList.SelectedValue = "True" Then
                PasswordListID = Session("HP_PasswordListID")
            Else
                PasswordListID = RadTreeView1.SelectedValue
            End If

            Dim ProceedWithUpdate As Boolean = True
            ' The update is blocked when IsHex reports the key as hexadecimal. The alert asks for
            ' Base32 instead.
            If OTPSecretKey.Text <> "" And IsHex(OTPSecretKey.Text) Then
                ProceedWithUpdate = False
                RadAjaxManager1.Alert("Your One-Time Password Secret Key appears to be specified in hexidecimal notation, whereas it must be specified as a Base32 string. Please check this on the 'Authentication Options' tab before proceeding.")
            End If

            If ProceedWithUpdate Then
                ' The CType conversions need valid values. MobileMaxRecords must hold an integer,
                ' and the template combos must have numeric selections, or the conversion raises
                ' an exception before anything is saved.
                UpdateUserPreferences(PasswordListID,
                                  CType(RadioButtonList1.SelectedItem.Value, Boolean),
                                  CType(AutoGenerateRadio.SelectedValue, Boolean),
                                  LocaleComboBox.SelectedValue,
                                  CType(ShowActionsToolbar.SelectedValue, Integer),
                                  CType(DefaultPasswordListTemplate.SelectedValue, Integer),
                                  EnableSearchStickiness.SelectedValue,
                                  AuthenticationOption.SelectedValue,
                                  SeparatePassword.Text,
                                  ClickToOpenNavMenu.SelectedValue,
                                  Session("GoogleTFSecretKey"),
                                  MobileHomePage.SelectedValue,
                                  CType(MobileMaxRecords.Text, Integer),
                                  MobileAccessPinValue,
                                  SecurIDUserID.Text,
                                  TempPinCodeEmailAddress.Text,
                                  SortPasswordListGrids.SelectedValue,
                                  SortHomeFolderGrids.SelectedValue, CType(DefaultPasswordListTemplatePermissions.SelectedValue, Integer),
                                  AuthAnvilUsername.Text,
                                  NavigationMenuType.SelectedValue,
                                  userBaseColor, userBackgroundColor,
                                  RemoteSessionAPIKey.Text,
                                  DuoUsername.Text,
                                  BEAutoLogoutAfterClose.SelectedValue,
                                  BEAutoLogoutIdle.Text,
                                  RememberLastPasswordList.SelectedValue,
                                  SafeNetUserName.Text,
                                  CollapseTree.SelectedValue,
                                  HideNodes.SelectedValue,
                                  OTPType.SelectedValue,
                                  TOTPTimeStep.Text,
                                  TOTPClockDrift.Text,
                                  HOTPUserCounter.Text,
                                  HOTPOTPDigits.Text,
                                  OTPSecretKey.Text,
                                  RADIUSUserName.Text,
                                  NavTreeNodeLimit.Text)
                ' After saving, the authenticator key leaves Session, so a later save on this page
                ' does not pass it again unless a new key is generated.
                Session.Remove("GoogleTFSecretKey")
                ' Concatenating the Boolean gives 'True' or 'False' as the argument to
                ' PreferencesSaved.
                Dim script As String = "PreferencesSaved('" & Redirect & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", script.ToString(), True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Session("ScramblePadMinPinLength") is passed as both the third and fourth arguments, and the
    ''' result replaces the box text. It is saved only when the user saves.
    ''' </summary>
    Protected Sub GeneratePinButton_Click(sender As Object, e As ImageClickEventArgs) Handles GeneratePinButton.Click
        Dim RandomPassword As String = ""

        RandomPassword = Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")

        ScramblePadPin.Text = RandomPassword
    End Sub

    Protected Sub GenerateMobilePinButton_Click(sender As Object, e As ImageClickEventArgs) Handles GenerateMobilePinButton.Click
        Dim RandomPassword As String = ""

        ' This works the same way as the ScramblePad generator, but uses
        ' MobileAccessPinCodeLength.
        RandomPassword = Generate(True, False, Session("MobileAccessPinCodeLength"), Session("MobileAccessPinCodeLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")

        MobileAccessPin.Text = RandomPassword
    End Sub

    ''' <summary>
    ''' Lists every specific or installed Win32 culture by display name and short date pattern,
    ''' using the culture name as its value. For example, en-US shows its M/d/yyyy pattern.
    ''' </summary>
    Public Sub PopulateLocaleCombobox()
        Dim i As Integer = 0
        Dim cultures As CultureInfo() = CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)

        For Each culture As CultureInfo In cultures
            Dim item As New RadComboBoxItem
            item.Text = culture.DisplayName & " - " & culture.DateTimeFormat.ShortDatePattern
            item.Value = culture.Name

            ' Items are added at increasing indexes, which appends them. Sorting comes next,
            ' before the fixed entries are added.
            LocaleComboBox.Items.Insert(i, item)
            i += 1
        Next

        LocaleComboBox.Items.Sort()

        Dim itemBlank As New RadComboBoxItem
        itemBlank.Text = "Use System Wide Locale Setting"
        itemBlank.Value = ""
        ' The blank "system wide" entry and the separator are inserted after sorting, so they stay
        ' at the top. The empty value is what Page_Load treats as no user culture.
        LocaleComboBox.Items.Insert(0, itemBlank)

        Dim itemThin As New RadComboBoxItem
        itemThin.Text = ""
        itemThin.IsSeparator = True
        itemThin.BackColor = Color.FromArgb(134, 146, 158) ' is the TreeView, etc background color
        LocaleComboBox.Items.Insert(1, itemThin)
    End Sub

    Public Sub Populate_PasswordListTemplates_Combo()
        ' Inserting from index 2 keeps the first two entries of each combo ahead of the templates.
        ' Each template gets its own item object per combo because one item cannot belong to two
        ' combos.
        Dim count As Integer = 2
        Dim PasswordListTemplatesDataTable As Data.DataTable = QueryAllPasswordListTemplates(New String() {""})

        For Each PasswordListTemplatesRow As DataRow In PasswordListTemplatesDataTable.Rows
            Dim item As New RadComboBoxItem
            item.Text = PasswordListTemplatesRow("PasswordList")
            item.Value = PasswordListTemplatesRow("PasswordListTemplateID")
            item.ToolTip = PasswordListTemplatesRow("Description")

            Dim item2 As New RadComboBoxItem
            item2.Text = PasswordListTemplatesRow("PasswordList")
            item2.Value = PasswordListTemplatesRow("PasswordListTemplateID")
            item2.ToolTip = PasswordListTemplatesRow("Description")

            ' Templates without an image get the default key bullet, and the others use their
            ' lookup image.
            If PasswordListTemplatesRow("ImageFileName").ToString = "" Then
                item.ImageUrl = "~/images/bullet_key.png"
                item2.ImageUrl = "~/images/bullet_key.png"
            Else
                item.ImageUrl = "/images/LookupImages/" & PasswordListTemplatesRow("ImageFileName").ToString
                item2.ImageUrl = "/images/LookupImages/" & PasswordListTemplatesRow("ImageFileName").ToString
            End If

            DefaultPasswordListTemplate.Items.Insert(count, item)
            DefaultPasswordListTemplatePermissions.Items.Insert(count, item2)
            count += 1
        Next

        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()

        DefaultPasswordListTemplatePermissions.DataBind()
        DefaultPasswordListTemplatePermissions.SortItems()
    End Sub

    ''' <summary>
    ''' The PIN is checked only for options 4 and 7, the ScramblePad choices. Forms-based sessions
    ''' always pass, with no message.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean
        Dim Result As Boolean = True
        Dim MessageBox As String = ""

        ' SelectedValue is a string compared to integers, so VB converts it first; for example,
        ' "7" matches 7.
        If AuthenticationOption.SelectedValue = 4 Or AuthenticationOption.SelectedValue = 7 Then
            If Not IsNumeric(ScramblePadPin.Text) Then
                Result = False
                MessageBox = "Please enter a valid number for the ScramblePad Pin Number." & "\n"
            End If

            ' The length check is separate from the numeric check. With a minimum of 4, "123"
            ' fails and "1234" passes.
            If ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                Result = False
                MessageBox = "Please ensure the ScramblePad Pin Number is of the required length." & "\n"
            End If
        End If

        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
            MessageBox = ""
            Result = True
        End If

        If MessageBox <> "" Then
            RadAjaxManager1.Alert(MessageBox)
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Accepts only an optional leading minus followed by one or more digits. For example, "123"
    ''' and "-45" pass, while "", "12-3" and "1.5" fail. As a Shared member, it takes precedence
    ''' over VB's own IsNumeric inside this class.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean
        Dim PureNumbers As New Regex("[^0-9-]")
        Dim NumLikeString As New Regex("^-[0-9]+$|^[0-9]+$")
        Dim ValidNum As Boolean = False

        If Not PureNumbers.IsMatch(strVal) Then
            If NumLikeString.IsMatch(strVal) Then
                ValidNum = True
            End If
        End If

        Return ValidNum
    End Function

    Protected Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        Dim sharedSecret As New TwoFactor.GoogleTOTP()
        ' The new key is kept only in Session as a Byte array until SavePreferences passes it on.
        ' Leaving the page without saving drops it.
        Session("GoogleTFSecretKey") = sharedSecret.GenerateEncryptedGoogleTFSecretKey()

        ' Set the Key in the text box
        HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(CType(Session("GoogleTFSecretKey"), Byte()))

        ' Set the Barcode
        Dim appName As String = "Passwordstate-" & Session("UserID")
        appName = appName.Replace("\", "-")
        Dim qrCodeText As String = String.Format("otpauth://totp/{0}?secret={1}", appName, HiddenGoogleSecretKey.Text)
        RadBarcode1.Text = qrCodeText
        RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Barcode.Modes.ErrorCorrectionLevel.M
        RadBarcode1.QRCodeSettings.Mode = Barcode.Modes.CodeMode.Byte
        RadBarcode1.QRCodeSettings.Version = 6
        RadBarcode1.OutputType = BarcodeOutputType.SVG_VML
        RadBarcode1.QRCodeSettings.DotSize = 5
        ' A newly generated key is shown in clear with its code visible, unlike the masked view at
        ' load. Show is disabled because nothing is hidden.
        SecretKey.Text = HiddenGoogleSecretKey.Text
        ShowButton.Enabled = False
        ClearButton.Enabled = True
        GenerateButton.Enabled = False
        RadBarcode1.Visible = True
    End Sub

    ''' <summary>
    ''' Removing the Session key means a later save passes no key. Generate becomes available again.
    ''' </summary>
    Protected Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        SecretKey.Text = ""
        Session.Remove("GoogleTFSecretKey")
        ShowButton.Enabled = False
        ClearButton.Enabled = False
        GenerateButton.Enabled = True
        RadBarcode1.Visible = False
    End Sub

    ''' <summary>
    ''' Returns one asterisk per character; for example, "4821" becomes "****" and an empty string
    ''' stays empty. The save path compares against this output to detect untouched masked PINs.
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String
        Dim passwordLen As Integer = strPassword.Length()
        Dim asterisk As String = ""

        For index As Integer = 1 To passwordLen Step 1
            asterisk += "*"
        Next

        Return asterisk
    End Function

    ''' <summary>
    ''' The new API key replaces the box text and is stored only when the user saves.
    ''' </summary>
    Protected Sub GenerateNewKeyButton2_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton2.Click
        Dim RandomPassword As String = ""

        RandomPassword = Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        RemoteSessionAPIKey.Text = RandomPassword
    End Sub

    ''' <summary>
    ''' The combo values must name ColorPreset members exactly, because Enum.Parse raises an
    ''' exception for any other text.
    ''' </summary>
    Protected Sub BaseColorPalette_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged
        BasePalettePreview.Preset = DirectCast([Enum].Parse(GetType(ColorPreset), BaseColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub BackgroundColorPalette_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles BackgroundColorPalette.SelectedIndexChanged
        BackgroundPalettePreview.Preset = DirectCast([Enum].Parse(GetType(ColorPreset), BackgroundColorPalette.SelectedValue), ColorPreset)
    End Sub

    ''' <summary>
    ''' Choosing MyOwn unlocks both palettes. Any other choice locks them and resets the previews to
    ''' white, though a save then writes empty colours anyway.
    ''' </summary>
    Protected Sub ChooseColorTheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChooseColorTheme.SelectedIndexChanged
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            BaseColorPalette.Enabled = True
            BasePalettePreview.Enabled = True
            BackgroundColorPalette.Enabled = True
            BackgroundPalettePreview.Enabled = True
        Else
            BaseColorPalette.Enabled = False
            BasePalettePreview.Enabled = False
            BackgroundColorPalette.Enabled = False
            BackgroundPalettePreview.Enabled = False
            BasePalettePreview.SelectedColor = ColorTranslator.FromHtml("#ffffff")
            BackgroundPalettePreview.SelectedColor = ColorTranslator.FromHtml("#ffffff")
        End If
    End Sub

    ''' <summary>
    ''' A new key is shown in clear at once, so the field switches to SingleLine and the toggle
    ''' reads "Hide".
    ''' </summary>
    Private Sub GenerateOTPSecretButton_Click(sender As Object, e As EventArgs) Handles GenerateOTPSecretButton.Click
        OTPSecretKey.TextMode = TextBoxMode.SingleLine
        ShowOTPSecretButton.Text = "Hide"

        Dim RandomPassword As String = ""

        ' Type "2" gets a 16-character key and the other types get 32, built by Generate with the
        ' same excluded-character string.
        If OTPType.SelectedValue = "2" Then
            RandomPassword = Generate(True, False, 16, 16, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        Else
            RandomPassword = Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        End If

        OTPSecretKey.Text = RandomPassword
        ' The value attribute is set as well, so the key still posts back if the field is later
        ' switched to Password mode.
        OTPSecretKey.Attributes.Add("value", RandomPassword)

        Dim appName As String = "Passwordstate-" & Session("UserID")
        appName = appName.Replace("\", "-")
        Dim qrCodeText As String = ""

        Select Case OTPType.SelectedValue
            Case "0"
                qrCodeText = String.Format("otpauth://totp/{0}?secret={1}&period={2}", appName, OTPSecretKey.Text, TOTPTimeStep.Text)
            Case "1"
                qrCodeText = String.Format("otpauth://hotp/{0}?secret={1}&period={2}", appName, OTPSecretKey.Text, TOTPTimeStep.Text)
            Case "2"
                qrCodeText = String.Format("otpauth://totp/{0}?secret={1}", appName, OTPSecretKey.Text)
        End Select

        OTPBarcode.Text = qrCodeText
        OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Barcode.Modes.ErrorCorrectionLevel.M
        OTPBarcode.QRCodeSettings.Mode = Barcode.Modes.CodeMode.Byte
        OTPBarcode.QRCodeSettings.Version = 6
        OTPBarcode.OutputType = BarcodeOutputType.SVG_VML
        OTPBarcode.QRCodeSettings.DotSize = 5

        OTPBarcode.Visible = True
    End Sub

    ''' <summary>
    ''' The field enabling must match the rule in Page_Load. Type "2" also resets the time step to
    ''' 30.
    ''' </summary>
    Private Sub OTPType_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles OTPType.SelectedIndexChanged
        If OTPType.SelectedValue = "0" Or OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Enabled = True
            TOTPClockDrift.Enabled = True
            HOTPUserCounter.Enabled = False
            HOTPOTPDigits.Enabled = False
        Else
            TOTPTimeStep.Enabled = False
            TOTPClockDrift.Enabled = False
            HOTPUserCounter.Enabled = True
            HOTPOTPDigits.Enabled = True
        End If

        If OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Text = "30"
        End If
    End Sub

    ''' <summary>
    ''' Clears both the text and the value attribute, so a masked field cannot post back the old
    ''' key, and hides the code.
    ''' </summary>
    Private Sub ClearOTPSecretButton_Click(sender As Object, e As EventArgs) Handles ClearOTPSecretButton.Click
        OTPSecretKey.Text = ""
        OTPSecretKey.Attributes.Add("value", "")
        OTPSecretKey.TextMode = TextBoxMode.SingleLine
        OTPBarcode.Visible = False
    End Sub

    ''' <summary>
    ''' The button caption holds the state. HiddenGoogleSecretKey always keeps the real key, and
    ''' only SecretKey switches between clear text and asterisks.
    ''' </summary>
    Protected Sub ShowButton_Click(sender As Object, e As EventArgs) Handles ShowButton.Click
        If ShowButton.Text = "Show" Then
            SecretKey.Text = HiddenGoogleSecretKey.Text
            RadBarcode1.Visible = True
            ShowButton.Text = "Hide"
        Else
            SecretKey.Text = MaskPassword(HiddenGoogleSecretKey.Text)
            RadBarcode1.Visible = False
            ShowButton.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' TextMode holds the state. The value attribute is refreshed in both directions so the key
    ''' keeps posting back whichever mode is shown.
    ''' </summary>
    Private Sub ShowOTPSecretButton_Click(sender As Object, e As EventArgs) Handles ShowOTPSecretButton.Click
        If OTPSecretKey.TextMode = TextBoxMode.SingleLine Then
            OTPSecretKey.TextMode = TextBoxMode.Password
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Show"
            OTPBarcode.Visible = False
        Else
            OTPSecretKey.TextMode = TextBoxMode.SingleLine
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Hide"
            OTPBarcode.Visible = True
        End If
    End Sub

End Class
