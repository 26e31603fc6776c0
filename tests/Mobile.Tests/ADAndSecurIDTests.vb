Imports System.Diagnostics
Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' The logins the mobile site hands on to the API at SystemSettings.SiteURL, the web site (http://127.0.0.1:8080), which
''' serves the API's routes: starts ./run.sh web, with the directory's domain and user; takes the user away after the tests.
''' </summary>
Public Class MobileApi
    Implements IDisposable

    Public Const WebPort As Integer = 8080
    Public Const ADUser As String = "SECURITY\jdoe", ADPassword As String = "Jd0e-Passw0rd" ' stubs/Directory/directory.ldif
    Private ReadOnly process As Process

    Public Sub New()
        If CLng(Database.Execute("select count(*) from addomains where addomainnetbios = 'SECURITY'")) = 0 Then
            Database.Execute("insert into addomains (addomainnetbios, addomainldap, fqdn) values ('SECURITY', 'DC=security,DC=test', '127.0.0.1')")
        End If
        Database.Execute("delete from useraccounts where userid = $1", ADUser)
        Database.Execute("insert into useraccounts (userid, firstname, surname, emailaddress, enabled, mobilehomepage, mobilemaxrecords, cultureinfo) values ($1, 'Jane', 'Doe', 'jdoe@security.test', true, 'L', 50, 'en-US')", ADUser)
        If Not Open(WebPort) Then process = Local.Start("bash", "run.sh web", WebPort)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        process?.Kill(True)
        Database.Execute("delete from useraccounts where userid = $1", ADUser)
    End Sub

End Class

''' <summary>Active Directory (option 1) and SecurID (option 9) logins, through the API's api/authenticate.</summary>
<Collection("site")>
Public Class ADAndSecurIDTests
    Implements IClassFixture(Of MobileApi)

    Private Const Success As String = """Success"":true"

    ''' <summary>The SecurID passcode of the stand-in's token (stubs/TwoFactor/accounts.txt): PIN, then TOTP of the seed in 60 s steps.</summary>
    Private Shared Function Passcode(Optional pin As String = Nothing) As String
        Dim token = File.ReadAllLines(Path.Combine(Repo, "stubs", "TwoFactor", "accounts.txt")).Select(Function(l) l.Split(" "c, StringSplitOptions.RemoveEmptyEntries)).
            First(Function(d) d.Length = 4 AndAlso d(0) = "securid" AndAlso d(1) = User)
        Dim counter = BitConverter.GetBytes(DateTimeOffset.UtcNow.ToUnixTimeSeconds() \ 60)
        Array.Reverse(counter)
        Dim hash = HMACSHA1.HashData(Convert.FromHexString(token(3)), counter)
        Dim offset = hash(19) And 15
        Return If(pin, token(2)) & ((((hash(offset) And 127) << 24) Or (CInt(hash(offset + 1)) << 16) Or (CInt(hash(offset + 2)) << 8) Or hash(offset + 3)) Mod 1000000).ToString("D6")
    End Function

    <Fact>
    Public Sub ActiveDirectoryLoginBindsToTheDomain()
        Database.Settings(1)
        Dim answer = New Phone().Login("/Account/LoginAD", "UserID", MobileApi.ADUser, "Password", "not-" & MobileApi.ADPassword)
        Assert.DoesNotContain(Success, answer)
        Assert.Contains("Incorrect Login Details", answer)
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/LoginAD", "UserID", MobileApi.ADUser, "Password", MobileApi.ADPassword))
        Assert.Contains("passwordlists", phone.Get("/"))
        ' Without the prefix, under a default domain the user is not in: no failure is counted for that domain.
        Database.Execute("update systemsettings set formsbasedauthentication = false")
        Database.Execute("insert into addomains (addomainnetbios, defaultdomain) values ('FIRST', true)")
        Dim before = UnrecordedLoginFailures("jdoe")
        answer = New Phone().Login("/Account/LoginAD", "UserID", "jdoe", "Password", MobileApi.ADPassword)
        Database.Execute("delete from addomains where addomainnetbios = 'FIRST'")
        Assert.Contains(Success, answer)
        Assert.Equal(before, UnrecordedLoginFailures("jdoe"))
    End Sub

    <Fact>
    Public Sub SecurIDLoginTakesTheTokensPasscode()
        Database.Settings(9)
        Dim answer = New Phone().Login("/Account/LoginSecurID", "Username", User, "Passcode", Passcode("9999"))
        Assert.DoesNotContain(Success, answer)
        Assert.Contains("Check Username or Passcode", answer)
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/LoginSecurID", "Username", User, "Passcode", Passcode()))
        Assert.Contains("passwordlists", phone.Get("/"))
    End Sub

End Class
