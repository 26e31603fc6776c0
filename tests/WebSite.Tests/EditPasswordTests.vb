''' <summary>Edit password (032_ASP): generating, the copy audit, the Active Directory account check against the directory stand-in, and the save's error path.</summary>
<Collection("site")>
Public Class EditPasswordTests

    Private Const Url As String = "/passwords/shared/editpassword.aspx"

    ''' <summary>A domain of its own whose FQDN is the directory stand-in (127.0.0.1), read by an anonymous privileged account; returns its NetBIOS name.</summary>
    Private Shared Function NewDomain() As String
        Dim netbios As String = "D" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim account As Integer = CInt(Database.Scalar("INSERT INTO privilegedaccounts (username, description) VALUES ('', '" & netbios & "') RETURNING privilegedaccountid"))
        Database.Scalar("INSERT INTO addomains (addomainnetbios, addomainldap, fqdn, pareadid) VALUES ('" & netbios & "', 'DC=security,DC=test', '127.0.0.1', " & account & ")")
        Return netbios
    End Function

    ''' <summary>Checks an account's password on the page and returns the page.</summary>
    Private Shared Function Check(ByVal userName As String, ByVal password As String) As String
        Dim browser As New Browser()
        browser.Get(Url)
        Return browser.PostBack(Url, "", "DomainOrHost", NewDomain(), "UserName", userName, "Password", password, "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1")
    End Function

    <Fact>
    Public Sub GeneratingFillsThePasswordWithTheGeneratorsSettings()
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "", "PG_IncludeAlphaSpecial", "on", "MinLength", "12", "MaxLength", "12", "LowerCaseChars", "on", "NumberChars", "on", "PG_NumberOfWords", "0", "PG_MaximumWordLength", "0", "PG_PrefixAppendWords", "A", "GeneratePasswordButton.x", "1", "GeneratePasswordButton.y", "1")
        Dim generated As String = Regex.Match(Regex.Match(browser.Page, "<input[^>]*name=""Password""[^>]*>").Value, "value=""([^""]*)""").Groups(1).Value
        Assert.Matches("^[a-z0-9]{12}$", generated)
        Assert.Contains("BeginPasswordCheckCompliance();", browser.Page)
    End Sub

    <Theory>
    <InlineData("Password¿x", "Password Copied to Clipboard")>
    <InlineData("UserName¿x", "UserName Copied to Clipboard")>
    Public Sub CopyingToTheClipboardIsAudited(ByVal field As String, ByVal activity As String)
        Dim title As String = "copy-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "AddAuditLink", "Title_Field", title, "hiddenPasswordField", field)
        Assert.Contains("top.initiateClipboardClear();", browser.Page)
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM auditing WHERE activity = '" & activity & "' AND description LIKE '%''" & title & "''%'"))
    End Sub

    <Fact>
    Public Sub TheCheckConfirmsAMatchingPasswordInTheDirectory()
        Dim page As String = Check("eenabled@security.test", "Ev3-Passw0rd")
        Assert.Contains("ShowVerifyStatus('UserName and Password matches');", page)
        Assert.Contains("checkpassword_ok.png", page)
    End Sub

    <Theory>
    <InlineData("eenabled@security.test", "wrong", "Password does not match")>
    <InlineData("nobody@security.test", "x", "Account cannot be found")>
    <InlineData("ddisabled@security.test", "D4n-Passw0rd", "Account is disabled preventing validation")>
    <InlineData("llocked@security.test", "L0u-Passw0rd", "Account is locked preventing validation")>
    Public Sub TheCheckReportsWhyAnAccountCannotBeValidated(ByVal userName As String, ByVal password As String, ByVal message As String)
        Assert.Contains("PasswordDoesNotMatch('" & message & "'", Check(userName, password))
    End Sub

    <Fact>
    Public Sub TheCheckNeedsADomain()
        Dim browser As New Browser()
        browser.Get(Url)
        Assert.Contains("You must first select an Active Directory Domain", browser.PostBack(Url, "", "UserName", "eenabled@security.test", "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1"))
    End Sub

    ''' <summary>Opens a password of a list of its own from the home page's favourites grid, as the site does.</summary>
    Private Shared Sub OpenFromHome(ByVal browser As Browser)
        Dim title As String = "Save-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim listId As Integer = CInt(Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid) VALUES ('L{title}', '\', 1) RETURNING passwordlistid"))
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\admin', 'A')")
        Dim id As Integer = CInt(Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid) VALUES ('{title}', 'u{title}', {listId}) RETURNING passwordid"))
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone3:Favorite Passwords:True' WHERE userid = 'SECURITY\admin'")
        browser.Get("/passwords/shared/default.aspx")
        browser.PostBack("/passwords/shared/default.aspx", Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*FavoritePasswordsGrid[^&]*LinkButton1)&#39;,&#39;&#39;\)"">" & title & "<").Groups(1).Value)
        browser.Get(Url & "?NavFrom=PasswordsHome")
    End Sub

    <Fact>
    Public Sub AFailedSaveShowsNoSavedDialogAndRecordsTheError()
        Dim browser As New Browser()
        OpenFromHome(browser)
        Dim lastDebug As Long = CLng(Database.Scalar("SELECT COALESCE(MAX(debugid), 0) FROM debuginfo"))
        Dim page As String = browser.PostBack(Url & "?NavFrom=PasswordsHome", "SaveButton", "Title_Field", "Edited", "AddDaysToExpiryDate", "x")
        Assert.DoesNotContain("SaveButtonClicked(", page)
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM debuginfo WHERE debugid > {lastDebug} AND category = 'General Error' AND debuginformation LIKE 'Error Code = %QueuePasswordReset%'"))
    End Sub

End Class
