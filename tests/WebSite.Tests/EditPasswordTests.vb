''' <summary>Edit password (032_ASP): generating, the copy audit, and the Active Directory account check against the directory stand-in.</summary>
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

End Class
