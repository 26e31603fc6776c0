''' <summary>~/preferences/Default.aspx: the user's preferences, their PIN checks and the browser-extension ignored URLs.</summary>
<Collection("site")>
Public Class PreferencesTests

    Private Const Url As String = "/preferences/Default.aspx"

    Private Shared Function Open() As Browser
        Dim browser As New Browser()
        browser.Get(Url)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Return browser
    End Function

    <Fact>
    Public Sub SavingStoresThePreferences()
        Dim browser = Open()
        Assert.Contains("name=""RadioButtonList1""", browser.Page)
        Database.Scalar("UPDATE useraccounts SET passwordvisibility = false WHERE userid = 'SECURITY\admin'")
        browser.PostBack(Url, "SaveButton", "RadioButtonList1", "True", "AuthenticationOption", "-1")
        Assert.Equal(True, Database.Scalar("SELECT passwordvisibility FROM useraccounts WHERE userid = 'SECURITY\admin'"))
    End Sub

    <Theory>
    <InlineData("12a4")>
    <InlineData("12")>
    Public Sub AScramblePadPinThatIsNotNumericOrTooShortIsRefused(ByVal pin As String)
        Dim browser = Open()
        Database.Scalar("UPDATE useraccounts SET passwordvisibility = false WHERE userid = 'SECURITY\admin'")
        browser.PostBack(Url, "SaveButton", "RadioButtonList1", "True", "AuthenticationOption", "4", "ScramblePadPin", pin)
        Assert.Contains("ScramblePad Pin Number", browser.Page)
        Assert.Equal(False, Database.Scalar("SELECT passwordvisibility FROM useraccounts WHERE userid = 'SECURITY\admin'"))
    End Sub

    <Fact>
    Public Sub AnIgnoredUrlIsAddedAndDeleted()
        Dim browser = Open()
        Dim site As String = "ignored-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".test"
        browser.PostBack(Url, "AddButton", "URL", site)
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM browserextensionignoredurls WHERE url = '{site}' AND userid = 'SECURITY\admin'"))
        Assert.Contains(site, browser.Page)
        ' The row menu's Delete item carries the row's SettingID and URL.
        Dim id = Database.Scalar($"SELECT settingid FROM browserextensionignoredurls WHERE url = '{site}'")
        Dim menu = Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*RadMenu1)&#39;,&#39;([^&]*)&#39;\)(?:(?!RadMenu1)[\s\S])*?" & Regex.Escape(site)).Groups
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        Assert.Equal(0L, Database.Scalar($"SELECT COUNT(*) FROM browserextensionignoredurls WHERE settingid = {id}"))
    End Sub

    <Fact>
    Public Sub KeysAreGenerated()
        Dim browser = Open()
        browser.PostBack(Url, "GenerateNewKeyButton2")
        Assert.Matches("name=""RemoteSessionAPIKey""[^>]*value=""[0-9A-Za-z]{32}""|value=""[0-9A-Za-z]{32}""[^>]*name=""RemoteSessionAPIKey""", browser.Page)
        browser.PostBack(Url, "", "GenerateButton", "New")
        Assert.Contains("otpauth://totp/Passwordstate-SECURITY-admin?secret=", browser.Page)
    End Sub

    <Theory>
    <InlineData("0", "otpauth://totp/Passwordstate-SECURITY-admin\?secret=([A-Z2-7]{32})&(amp;)?period=30")>
    <InlineData("1", "otpauth://hotp/Passwordstate-SECURITY-admin\?secret=([A-Z2-7]{32})&(amp;)?period=")>
    <InlineData("2", "otpauth://totp/Passwordstate-SECURITY-admin\?secret=([A-Z2-7]{16})[^&A-Z2-7]")>
    Public Sub AnOtpSecretIsGeneratedWithItsQrCodeAndSaved(ByVal type As String, ByVal qrCode As String)
        Dim browser = Open()
        browser.PostBack(Url, "", "OTPType", type, "TOTPTimeStep", "30", "GenerateOTPSecretButton", "Generate")
        Dim secret As String = Regex.Match(browser.Page, qrCode).Groups(1).Value
        Assert.NotEqual("", secret)
        browser.PostBack(Url, "SaveButton", "RadioButtonList1", "True", "AuthenticationOption", "-1", "OTPType", type, "TOTPTimeStep", "30", "OTPSecretKey", secret, "ScramblePadPin", "")
        Assert.Equal(type, CStr(Database.Scalar("SELECT otptype FROM useraccounts WHERE userid = 'SECURITY\admin'")))
        Dim reopened As New Browser()
        Assert.Contains($"value=""{secret}""", reopened.Get(Url))
        Assert.Contains("?secret=" & secret, reopened.PostBack(Url, "ShowOTPSecretButton"))
    End Sub

    <Theory>
    <InlineData("GeneratePinButton", "ScramblePadPin", "scramblepadminpinlength")>
    <InlineData("GenerateMobilePinButton", "MobileAccessPin", "mobileaccesspincodelength")>
    Public Sub APinOfTheRequiredLengthIsGenerated(ByVal button As String, ByVal field As String, ByVal setting As String)
        Dim browser = Open()
        browser.PostBack(Url, "", button & ".x", "1", button & ".y", "1")
        Dim length = CInt(Database.Scalar($"SELECT {setting} FROM systemsettings"))
        Assert.Matches($"value=""[0-9]{{{length}}}"" name=""{field}""|name=""{field}""[^>]*value=""[0-9]{{{length}}}""", browser.Page)
    End Sub

    <Fact>
    Public Sub AnOwnColourThemeIsSavedAndTheSystemWideOneClearsIt()
        Dim browser = Open()
        browser.PostBack(Url, "ChooseColorTheme_1", "ChooseColorTheme", "MyOwn")
        browser.PostBack(Url, "SaveButton", "RadioButtonList1", "True", "AuthenticationOption", "-1", "ChooseColorTheme", "MyOwn", "BasePalettePreview", "#25a0da", "BackgroundPalettePreview", "#fafafa", "ScramblePadPin", "")
        Assert.Equal("#25a0da|#fafafa", CStr(Database.Scalar("SELECT lower(basecolor || '|' || backgroundcolor) FROM useraccounts WHERE userid = 'SECURITY\admin'")))
        browser.PostBack(Url, "SaveButton", "RadioButtonList1", "True", "AuthenticationOption", "-1", "ChooseColorTheme", "SystemWide", "ScramblePadPin", "")
        Assert.Equal("|", CStr(Database.Scalar("SELECT basecolor || '|' || backgroundcolor FROM useraccounts WHERE userid = 'SECURITY\admin'")))
    End Sub

End Class

''' <summary>~/admin/systemsettings/menuaccess.aspx: security administrators only; the DisableMenusWithNoAccess setting and the feature links.</summary>
<Collection("site")>
Public Class MenuAccessTests

    Private Const Url As String = "/admin/systemsettings/menuaccess.aspx"

    <Fact>
    Public Sub TheSettingIsSavedAndTheLinksOpenTheFeaturePermissions()
        Dim browser As New Browser()
        browser.Get(Url)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        browser.PostBack(Url, "DisableMenusWithNoAccess_0", "DisableMenusWithNoAccess", "True")
        Assert.Equal(True, Database.Scalar("SELECT disablemenuswithnoaccess FROM systemsettings"))
        browser.PostBack(Url, "DisableMenusWithNoAccess_1", "DisableMenusWithNoAccess", "False")
        Assert.Equal(False, Database.Scalar("SELECT disablemenuswithnoaccess FROM systemsettings"))
        browser.PostBack(Url, "LinkButton1")
        Assert.Equal("/admin/systemsettings/featurepermissions.aspx?feature=Add Folder", Uri.UnescapeDataString(browser.Location))
    End Sub

    <Fact>
    Public Sub OthersThanSecurityAdministratorsAreSentAway()
        Dim form As String = New Browser().Get(Url)
        Database.Scalar("UPDATE systemsettings SET disablemenuswithnoaccess = false")
        Database.Scalar("UPDATE securityadmins SET role_systemsettings = false WHERE userid = 'SECURITY\admin'")
        Try
            Dim browser As New Browser()
            browser.Get(Url)
            Assert.Equal("/error/nonsecurityadmin.aspx", browser.Location)
            browser.Page = form
            browser.PostBack(Url, "DisableMenusWithNoAccess_0", "DisableMenusWithNoAccess", "True")
            Assert.Equal("/error/nonsecurityadmin.aspx", browser.Location)
            Assert.Equal(False, Database.Scalar("SELECT disablemenuswithnoaccess FROM systemsettings"))
        Finally
            Database.Scalar("UPDATE securityadmins SET role_systemsettings = true WHERE userid = 'SECURITY\admin'")
        End Try
    End Sub

End Class

''' <summary>~/preferences/screenoptionshome.aspx: the home page's docks, columns, pager and statistics options.</summary>
<Collection("site")>
Public Class ScreenOptionsHomeTests

    Private Const Url As String = "/preferences/screenoptionshome.aspx"

    Private Shared Function Checked(ByVal page As String, ByVal id As String) As Boolean
        Return Regex.IsMatch(page, "<input id=""" & id & """ type=""checkbox""[^>]*checked")
    End Function

    <Fact>
    Public Sub TheOptionsAreSavedAndShownBack()
        Dim browser As New Browser()
        browser.Get(Url)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        browser.PostBack(Url, "SaveButton", "ShowRecentPasswords", "on", "NumberOfRecords", "25", "StatisticsGraphType", "Line")
        Assert.Contains("SaveAndClose();", browser.Page)
        Assert.Equal("Zone1:Search Passwords:False;Zone2:Search Hosts:False;Zone3:Favorite Passwords:False;Zone4:Recent Hosts:False;Zone5:Recent Passwords:True;Zone6:Favorite Password Lists:False",
                     CStr(Database.Scalar("SELECT docksettings FROM useraccounts WHERE userid = 'SECURITY\admin'")))
        Assert.Equal(25, Database.Scalar("SELECT homepage_records FROM useraccounts WHERE userid = 'SECURITY\admin'"))
        Dim page As String = New Browser().Get(Url)
        Assert.True(Checked(page, "ShowRecentPasswords"))
        Assert.False(Checked(page, "ShowSearchPasswords"))
    End Sub

    <Fact>
    Public Sub AnInvalidDockSettingsValueFallsBackToTheDefaultLayout()
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone1:Search Passwords:False;Zone2' WHERE userid = 'SECURITY\admin'")
        Dim page As String = New Browser().Get(Url)
        Assert.True(Checked(page, "ShowSearchPasswords"))
        Assert.False(Checked(page, "ShowRecentPasswords"))
    End Sub

End Class

''' <summary>~/passwords/shared/default.aspx: the home page's docks, the clipboard audit and the statistics refresh.</summary>
<Collection("site")>
Public Class PasswordsHomeTests

    Private Const Url As String = "/passwords/shared/default.aspx"

    <Theory>
    <InlineData("Zone1:Recent Passwords:True;Zone2:Search Hosts:False;Zone3:Favorite Passwords:False;Zone4:Recent Hosts:False;Zone5:Search Passwords:False;Zone6:Favorite Password Lists:False", "RecentPasswordsDock", "SearchPasswordsDock")>
    <InlineData("Zone1:Search Passwords:True;Zone2", "SearchPasswordsDock", "RecentPasswordsDock")>
    Public Sub TheDocksAreLaidOutFromTheDockSettingsOrTheDefaultsWhenInvalid(ByVal settings As String, ByVal shown As String, ByVal hidden As String)
        Database.Scalar($"UPDATE useraccounts SET docksettings = '{settings}' WHERE userid = 'SECURITY\admin'")
        Dim page As String = New Browser().Get(Url)
        Assert.Contains($"id=""{shown}""", page)
        Assert.DoesNotContain($"id=""{hidden}""", page)
    End Sub

    <Fact>
    Public Sub CopyingToTheClipboardIsAudited()
        Dim browser As New Browser()
        browser.Get(Url)
        Dim title As String = "Clip-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.PostBack(Url, "AddAuditLink", "hiddenPasswordField", $"Password¿{title}¿Desc¿0¿Web¿0¿bob")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Equal("Password Copied to Clipboard", CStr(Database.Scalar($"SELECT activity FROM auditing WHERE description LIKE '%''{title}''%UserName = bob%'")))
    End Sub

    <Fact>
    Public Sub TheStatisticsRefreshTakesTheSavedChartOptions()
        Dim browser As New Browser()
        browser.Get("/preferences/screenoptionshome.aspx")
        browser.PostBack("/preferences/screenoptionshome.aspx", "SaveButton", "ShowSearchPasswords", "on", "StatisticsGraphType", "Area")
        browser.Get(Url)
        browser.PostBack(Url, "RefreshChartButton")
        Assert.Matches("value=""Area"" name=""graphType""", browser.Page)
    End Sub

End Class

''' <summary>~/reports/edit.aspx: a scheduled report's type, schedule and saving.</summary>
<Collection("site")>
Public Class ReportEditTests

    Private Const Url As String = "/reports/edit.aspx"

    <Fact>
    Public Sub AScheduledReportIsSavedAndOpensAgain()
        Dim browser As New Browser()
        browser.Get(Url)
        Dim name As String = "Report-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.PostBack(Url, "SaveButton", "ReportName", name, "SecurityAdminsReports", "11", "Interval", "D", "ReportHour", "07")
        Assert.Equal("default.aspx", browser.Location.Split("/"c).Last())
        Assert.Equal("11|D|7|SECURITY\admin", CStr(Database.Scalar($"SELECT reporttype || '|' || interval || '|' || reporthour || '|' || userid FROM scheduledreports WHERE reportname = '{name}'")))
        ' The report, saved with no activity ticked, opens again.
        browser.Get(Url & "?ReportID=" & CStr(Database.Scalar($"SELECT reportid FROM scheduledreports WHERE reportname = '{name}'")))
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains($"value=""{name}""", browser.Page)
    End Sub

    <Fact>
    Public Sub AReportTypeMustBeChosenAndTypesOutsideTheRolesAreFlagged()
        Dim browser As New Browser()
        browser.Get(Url)
        ' The signed-in administrator lacks the auditing role: the report types are flagged.
        Assert.Contains("id=""WarningDiv""", browser.Page)
        Dim name As String = "Report-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.PostBack(Url, "SaveButton", "ReportName", name)
        Assert.Contains("You must first select a Report Type", browser.Page)
        Assert.Equal(0L, Database.Scalar($"SELECT COUNT(*) FROM scheduledreports WHERE reportname = '{name}'"))
    End Sub

End Class
