Imports System.Diagnostics
Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' The logins the mobile site hands on to the API (SystemSettings.SiteURL): starts the directory stand-in and
''' ./run.sh api on 8081, points SiteURL at it, and puts SiteURL back after the tests.
''' </summary>
Public Class MobileApi
    Implements IDisposable

    Public Const ApiPort As Integer = 8081
    Public Const ADUser As String = "SECURITY\jdoe", ADPassword As String = "Jd0e-Passw0rd" ' stubs/Directory/directory.ldif
    Private ReadOnly processes As New List(Of Process)
    Private ReadOnly siteUrl As Object

    Public Sub New()
        siteUrl = Database.Execute("select siteurl from systemsettings")
        Database.Execute("update systemsettings set siteurl = $1", "http://127.0.0.1:" & ApiPort)
        If CLng(Database.Execute("select count(*) from addomains where addomainnetbios = 'SECURITY'")) = 0 Then
            Database.Execute("insert into addomains (addomainnetbios, addomainldap, fqdn) values ('SECURITY', 'DC=security,DC=test', '127.0.0.1')")
        End If
        Database.Execute("delete from useraccounts where userid = $1", ADUser)
        Database.Execute("insert into useraccounts (userid, firstname, surname, emailaddress, enabled, mobilehomepage, mobilemaxrecords, cultureinfo) values ($1, 'Jane', 'Doe', 'jdoe@security.test', true, 'L', 50, 'en-US')", ADUser)
        Start("dotnet", "stubs/Directory/bin/Release/Directory.dll", 389)
        Start("bash", "run.sh api", ApiPort)
    End Sub

    Private Sub Start(program As String, arguments As String, port As Integer)
        If Not Open(port) Then processes.Add(Local.Start(program, arguments, port))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each process In processes
            process.Kill(True)
        Next
        Database.Execute("update systemsettings set siteurl = $1", If(siteUrl, DBNull.Value))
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
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/LoginAD", "UserID", MobileApi.ADUser, "Password", MobileApi.ADPassword))
        Assert.Contains("passwordlists", phone.Get("/"))
    End Sub

    <Fact>
    Public Sub ActiveDirectoryLoginWithAWrongPasswordIsDenied()
        Database.Settings(1)
        Dim answer = New Phone().Login("/Account/LoginAD", "UserID", MobileApi.ADUser, "Password", "not-" & MobileApi.ADPassword)
        Assert.DoesNotContain(Success, answer)
        Assert.Contains("Incorrect Login Details", answer)
    End Sub

    <Fact>
    Public Sub SecurIDLoginTakesTheTokensPasscode()
        Database.Settings(9)
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/LoginSecurID", "Username", User, "Passcode", Passcode()))
        Assert.Contains("passwordlists", phone.Get("/"))
    End Sub

    <Fact>
    Public Sub SecurIDLoginWithAWrongPinIsDenied()
        Database.Settings(9)
        Dim answer = New Phone().Login("/Account/LoginSecurID", "Username", User, "Passcode", Passcode("9999"))
        Assert.DoesNotContain(Success, answer)
        Assert.Contains("Check Username or Passcode", answer)
    End Sub

End Class
