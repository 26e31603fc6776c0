Imports System.IO
Imports System.Security.Cryptography

''' <summary>Each action of the mobile site once, then its gates and failure paths.</summary>
<Collection("site")>
Public Class MobileTests

    ''' <summary>
    ''' Marks a successful login or action: the test looks for this JSON fragment in the response
    ''' body rather than parsing the JSON.
    ''' </summary>
    Private Const Success As String = """Success"":true"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. Tests in the same
    ''' collection do not run in parallel, so the shared database settings stay put while each test
    ''' runs.
    ''' </summary>
    Public Sub New()
        Database.Settings()
    End Sub

    ''' <summary>
    ''' Logs in with the user's PIN and fails the calling test at once if that login does not
    ''' succeed. The returned Phone keeps the session, so later requests on it are made as the
    ''' logged-in user.
    ''' </summary>
    Private Shared Function LoggedIn() As Phone
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/Login", "UserID", User, "PinNumber", "1234"))
        Return phone
    End Function

    ''' <summary>RFC 6238 code of a key at a time step (SHA-1, 30 s, 6 digits).</summary>
    Private Shared Function Totp(key As Byte()) As String
        ' Integer division gives the 30-second step number, for example 1,000,000,000 s becomes
        ' 33,333,333. Array.Reverse turns the little-endian bytes from BitConverter into the
        ' big-endian counter that HMAC expects.
        Dim counter = BitConverter.GetBytes(DateTimeOffset.UtcNow.ToUnixTimeSeconds() \ 30)
        Array.Reverse(counter)
        Dim hash = HMACSHA1.HashData(key, counter)
        ' The low four bits of the last SHA-1 byte pick an offset from 0 to 15, so offset + 3 is
        ' at most 18 and stays inside the 20-byte hash.
        Dim offset = hash(19) And 15
        ' Masking the first byte with 127 keeps the 31-bit value positive. Mod 1000000 with "D6"
        ' keeps six digits and pads with zeros, so 12345 becomes "012345".
        Return ((((hash(offset) And 127) << 24) Or (CInt(hash(offset + 1)) << 16) Or (CInt(hash(offset + 2)) << 8) Or hash(offset + 3)) Mod 1000000).ToString("D6")
    End Function

    <Fact>
    Public Sub LoginPageIsTheOneOfTheAuthenticationOption()
        ' The index is the authentication option number, so option 4 expects "LoginGoogle" and
        ' option 9 expects "loginsecurid" somewhere in that option's login page.
        Dim actions = {"account/Login'", "LoginAD", "InitiateEmailPinCode", "LoginAuthAnvil", "LoginGoogle", "SendDuoPush", "LoginSafeNet", "LoginOtp", "LoginRADIUS", "loginsecurid"}
        For opt As Integer = 0 To 9
            Database.Settings(opt)
            Assert.Contains(actions(opt), New Phone().Get("/Account/Login"))
        Next
    End Sub

    <Fact>
    Public Sub PinLoginOpensTheHomePage()
        Dim phone = LoggedIn()
        Assert.Contains("passwordlists", phone.Get("/"))
        Assert.Equal(HttpStatusCode.OK, phone.Status)
    End Sub

    ''' <summary>Without forms-based sign-in, a user of a domain other than the default gives no prefix: no failure is counted for the default domain.</summary>
    <Fact>
    Public Sub AUserOfAnotherDomainLogsInWithoutThePrefix()
        ' Rows left by an earlier failed run are deleted first, so the inserts below do not
        ' collide with them.
        Database.Execute("update systemsettings set formsbasedauthentication = false")
        Database.Execute("delete from addomains where addomainnetbios in ('FIRST', 'SECOND')")
        Database.Execute("delete from useraccounts where userid = $1", "SECOND\" & User)
        Database.Execute("insert into addomains (addomainnetbios, defaultdomain) values ('FIRST', true), ('SECOND', false)")
        ' The PIN and the email address are encrypted with the qualified user id and "¿" in front,
        ' the same shape used for the web server guid further down.
        Database.Execute("insert into useraccounts (userid, firstname, surname, enabled, mobilehomepage, mobilemaxrecords, cultureinfo, mobileaccesspin, temppincodeemailaddress) values ($1, 'Se', 'Cond', true, 'L', 50, 'en-US', $2, $3)",
                         "SECOND\" & User, Encrypt("SECOND\" & User & "¿1234"), Encrypt("SECOND\" & User & "¿mo@security.test"))
        ' The failure count for the plain user name is read before the logins. If it is unchanged
        ' afterwards, neither login counted a failure against the default domain.
        Dim before = UnrecordedLoginFailures(User)
        Assert.Contains(Success, New Phone().Login("/Account/Login", "UserID", User, "PinNumber", "1234"))
        Assert.Contains(Success, New Phone().Login("/Account/InitiateEmailPinCode", "UserID", User))
        Assert.Equal(before, UnrecordedLoginFailures(User))
        Database.Execute("delete from useraccounts where userid = $1", "SECOND\" & User)
        Database.Execute("delete from addomains where addomainnetbios in ('FIRST', 'SECOND')")
    End Sub

    <Fact>
    Public Sub LogOffEndsTheSession()
        Dim phone = LoggedIn()
        Assert.Contains("logged off", phone.Get("/Account/LogOff"))
        ' After log off the session is gone, so the home page answers 302 Found and redirects back
        ' to the login page.
        phone.Get("/")
        Assert.Equal(HttpStatusCode.Found, phone.Status)
        Assert.Contains("/Account/Login", phone.Location)
    End Sub

    <Fact>
    Public Sub PasswordListsAreTheOnesWithMobileAccess()
        Dim lists = LoggedIn().Post("/Home/PasswordLists")
        Assert.Contains("Mobile Servers", lists)
        Assert.DoesNotContain("Hidden List", lists)
    End Sub

    <Fact>
    Public Sub NestedListShowsItsWholePath()
        Database.Execute("insert into passwordlists (passwordlistid, passwordlist, description, treepath, imagefilename, folder, passwordstrengthpolicyid, passwordgeneratorid) values (9003, 'Nested List', '', '\Mobile Servers', '', false, 1, 0)")
        Database.Execute("insert into passwordlistsacl (passwordlistid, userid, permissions, mobileaccess) values (9003, $1, 'A', true)", User)
        Try
            ' The doubled backslashes are how the single backslashes of the tree path appear in
            ' the escaped response text.
            Assert.Contains("\\Mobile Servers\\Nested List", LoggedIn().Post("/Home/PasswordLists"))
        Finally
            ' The ACL row is deleted before the list row it points to.
            Database.Execute("delete from passwordlistsacl where passwordlistid = 9003; delete from passwordlists where passwordlistid = 9003")
        End Try
    End Sub

    <Fact>
    Public Sub ListShowsItsPasswords()
        Dim phone = LoggedIn()
        Assert.Contains("querypasswords", phone.Get("/Passwords/Index/9001"))
        Assert.Contains("Mail Server", phone.PostJson("/Passwords/QueryPasswords", "{}"))
    End Sub

    <Fact>
    Public Sub SearchFindsPasswords()
        Dim found = LoggedIn().PostJson("/Passwords/SearchPasswords", "{""filter"":{""logic"":""and"",""filters"":[{""value"":""relay""}]}}")
        Assert.Contains("Mail Server", found)
        Assert.DoesNotContain("Hidden", found)
        ' A filter of only spaces must still return the list's passwords instead of matching
        ' nothing.
        Assert.Contains("Mail Server", LoggedIn().PostJson("/Passwords/SearchPasswords", "{""filter"":{""logic"":""and"",""filters"":[{""value"":""  ""}]}}"))
    End Sub

    <Fact>
    Public Sub ViewPasswordShowsItAndAuditsIt()
        Dim phone = LoggedIn()
        Assert.Contains("querypassword", phone.Get("/Passwords/ViewPassword?id=9001&PasswordID=9101"))
        ' QueryPassword takes no id, so it relies on the ViewPassword request on the same phone.
        ' The audit count must rise by exactly one for that single view.
        Dim before = CLng(Database.Execute("select count(*) from auditing where passwordid = 9101"))
        Assert.Contains("S3cret!", phone.Post("/Passwords/QueryPassword"))
        Assert.Equal(before + 1, CLng(Database.Execute("select count(*) from auditing where passwordid = 9101")))
    End Sub

    <Fact>
    Public Sub ListWithoutMobileAccessIsRefused()
        Dim phone = LoggedIn()
        ' Replacing "do not have" with "no" lets either wording of the refusal message pass.
        Assert.Contains("no mobile access to this password list", phone.Get("/Passwords/Index/9002").Replace("do not have", "no"))
        Assert.Contains("no mobile access to this password.", phone.Get("/Passwords/ViewPassword?id=9002&PasswordID=9102").Replace("do not have", "no"))
        Assert.DoesNotContain("nope", phone.Post("/Passwords/QueryPassword"))
    End Sub

    <Fact>
    Public Sub ScriptsAndStylesTheViewsLoadAreServed()
        Database.Settings(4)
        Dim phone As New Phone()
        ' Collects root-relative script and stylesheet paths from the option 4 login page. Exactly
        ' three are expected, and each must answer 200 on the same phone.
        Dim files = Regex.Matches(phone.Get("/Account/Login"), "(?:src|href)=""(/[^""]+\.(?:js|css))""").Select(Function(m) m.Groups(1).Value).ToList()
        Assert.Equal(3, files.Count)
        For Each file In files
            phone.Get(file)
            Assert.Equal(HttpStatusCode.OK, phone.Status)
        Next
    End Sub

    <Fact>
    Public Sub EmailedTemporaryPinLogsIn()
        Database.Settings(2)
        ' A connection the SMTP stand-in sees reset first: the mail still goes through.
        Using reset As New Sockets.TcpClient("127.0.0.1", 25)
            ' A zero linger time makes closing the socket send a reset instead of a normal close.
            ' The Using block then disposes the client straight away.
            reset.LingerState = New Sockets.LingerOption(True, 0)
        End Using
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginTempPinCode", "UserID", User, "PinNumber", "WRONG"))
        ' Mail files are read in name order, and the last one holding a PIN wins. The lambda runs
        ' again on each call, so the second call sees the newer mail.
        Dim lastPin = Function() Directory.GetFiles(Site.MailDir).Order().Select(Function(f) Regex.Match(File.ReadAllText(f), "Temporary Pin Code: <strong>(\w+)<").Groups(1).Value).Last(Function(p) p <> "")
        Dim phone As New Phone()
        Assert.Contains(Success, phone.Login("/Account/InitiateEmailPinCode", "UserID", User))
        Assert.Contains(Success, phone.Post("/Account/LoginTempPinCode", "UserID", User, "PinNumber", lastPin()))
        ' A PIN past its expiry (here 0 minutes) is refused.
        Database.Execute("update systemsettings set temppincodeexpires = 0")
        phone = New Phone()
        Assert.Contains(Success, phone.Login("/Account/InitiateEmailPinCode", "UserID", User))
        Assert.DoesNotContain(Success, phone.Post("/Account/LoginTempPinCode", "UserID", User, "PinNumber", lastPin()))
    End Sub

    <Fact>
    Public Sub GoogleAuthenticatorCodeLogsIn()
        Database.Settings(4)
        ' A code made from a different key should not match the user's expected code, so this
        ' login must fail.
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginGoogle", "UserID", User, "GoogleVerificationCode", Totp(Encoding.ASCII.GetBytes("not the user's key"))))
        Assert.Contains(Success, New Phone().Login("/Account/LoginGoogle", "UserID", User, "GoogleVerificationCode", Totp(GoogleKey)))
    End Sub

    <Fact>
    Public Sub OneTimePasswordLogsIn()
        Database.Settings(7)
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginOtp", "UserID", User, "OneTimePassword", Totp(Encoding.ASCII.GetBytes("not the user's key"))))
        Assert.Contains(Success, New Phone().Login("/Account/LoginOtp", "UserID", User, "OneTimePassword", Totp(Convert.FromHexString("3132333435363738393031323334353637383930"))))
        ' HOTP: the key's first code (RFC 4226's 755224) logs in once only.
        Database.Execute("update useraccounts set otptype = '1', hotpotpdigits = 6, hotpusercounter = 0 where userid = $1", User)
        Try
            Assert.Contains(Success, New Phone().Login("/Account/LoginOtp", "UserID", User, "OneTimePassword", "755224"))
            Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginOtp", "UserID", User, "OneTimePassword", "755224"))
        Finally
            ' Restores the type that the TOTP logins above ran under, even if an assertion failed.
            Database.Execute("update useraccounts set otptype = '0' where userid = $1", User)
        End Try
    End Sub

    <Fact>
    Public Sub RadiusPasswordLogsIn()
        Database.Settings(8)
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginRADIUS", "UserName", User, "Password", "not-radius-pass"))
        Assert.Contains(Success, New Phone().Login("/Account/LoginRADIUS", "UserName", User, "Password", "radius-pass"))
    End Sub

    <Fact>
    Public Sub SafeNetPasscodeLogsIn()
        Database.Settings(6)
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginSafeNet", "Username", User, "Passcode", "000000"))
        Assert.Contains(Success, New Phone().Login("/Account/LoginSafeNet", "Username", User, "Passcode", "246810"))
    End Sub

    <Fact>
    Public Sub AuthAnvilPasscodeLogsIn()
        Database.Settings(3)
        Assert.DoesNotContain(Success, New Phone().Login("/Account/LoginAuthAnvil", "Username", User, "Passcode", "000000"))
        Assert.Contains(Success, New Phone().Login("/Account/LoginAuthAnvil", "Username", User, "Passcode", "135790"))
    End Sub

    <Fact>
    Public Sub DuoPushAcceptedLogsIn()
        Database.Settings(5)
        ' With an unknown device name, no push is reported as sent.
        Assert.DoesNotContain("Push Notification Sent", New Phone().Login("/Account/SendDuoPush", "Username", User, "DeviceName", "not-phone1"))
        Dim phone As New Phone()
        Assert.Contains("Push Notification Sent", phone.Login("/Account/SendDuoPush", "Username", User, "DeviceName", "phone1"))
        ' The same phone is used, so the session that holds the pending push completes the login.
        Assert.Contains("Login Successful", phone.Post("/Account/LoginDuoPush"))
    End Sub

    <Fact>
    Public Sub HomeNeedsALogin()
        Dim phone As New Phone()
        phone.Get("/")
        Assert.Contains("/Account/Login", phone.Location)
    End Sub

    <Fact>
    Public Sub GatesComeBeforeTheLogin()
        ' Each pair is a settings change and the message the login page must show for it. The two
        ' build numbers lie on either side of the database's build.
        Dim gates = {({"mobileaccessenabled = false", "Mobile access is disabled"}), ({"mobilebuildno = '7773'", "older than the database"}),
                     ({"mobilebuildno = '7771'", "newer than the database"}), ({"forcessl = true", "over HTTPS"})}
        For Each gate In gates
            Database.Execute("update systemsettings set " & gate(0))
            Assert.Contains(gate(1), New Phone().Get("/Account/Login"))
            ' Calls the same setup as the constructor, so each gate is tested on its own.
            Database.Settings()
        Next
    End Sub

    <Fact>
    Public Sub UnregisteredWebServerIsRefused()
        ' Loading the page first makes sure the site has registered itself before its guid is
        ' read.
        Call New Phone().Get("/Account/Login")
        Dim registered = Database.Execute("select guid from webservers") ' the site's own registration at its start
        ' Storing a guid for another value makes this web server unknown. The Finally block puts
        ' the saved registration back.
        Database.Execute("update webservers set guid = $1", Database.Encrypt(Dns.GetHostName() & "¿another-guid"))
        Try
            Assert.Contains("not registered", New Phone().Get("/Account/Login"))
        Finally
            Database.Execute("update webservers set guid = $1", registered)
        End Try
    End Sub

    <Fact>
    Public Sub WrongPinsLockTheSessionOut()
        For Each alerts In {False, True} ' with the failed-login alert off, and on with an alert from the second failure
            ' The threshold of 1 makes a lockout appear by the third wrong PIN. Each pass uses a
            ' new phone, so the two alert settings are checked separately.
            Database.Execute("update systemsettings set failedloginattemptsalert = $1, failedloginthresholdcount = 1", alerts)
            Dim phone As New Phone()
            Assert.Contains("Incorrect Login Details", phone.Login("/Account/Login", "UserID", User, "PinNumber", "0000"))
            phone.Post("/Account/Login", "UserID", User, "PinNumber", "0000")
            Assert.Contains("Brute Force Lockout.", phone.Post("/Account/Login", "UserID", User, "PinNumber", "0000"))
            ' A further wrong PIN, then the right one: still locked out, and not logged in.
            phone.Post("/Account/Login", "UserID", User, "PinNumber", "0000")
            ' Once locked out, even the correct PIN gets the lockout message. The home page still
            ' redirects to login, and the login page reports the lock.
            Assert.Contains("Brute Force Lockout.", phone.Post("/Account/Login", "UserID", User, "PinNumber", "1234"))
            phone.Get("/")
            Assert.Contains("/Account/Login", phone.Location)
            Assert.Contains("locked", phone.Get("/Account/Login"))
        Next
    End Sub

End Class
