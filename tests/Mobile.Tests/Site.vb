Imports System.Diagnostics
Imports System.IO
Imports System.Security.Cryptography
Imports Org.BouncyCastle.Crypto.Engines
Imports Org.BouncyCastle.Crypto.Modes
Imports Org.BouncyCastle.Crypto.Paddings
Imports Org.BouncyCastle.Crypto.Parameters

''' <summary>Writes the test data, starts the mobile site the README way (./run.sh mobile, which starts the stand-ins it calls), and stops it after the tests.</summary>
Public Class Site
    Implements IDisposable

    ''' <summary>The port is 8082, or PORT where several sites run side by side.</summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("PORT"), "8082"))
    Public Shared ReadOnly Root As String = "http://127.0.0.1:" & Port
    ''' <summary>Where the SMTP stand-in that ./run.sh mobile starts records the mail.</summary>
    Public Shared ReadOnly MailDir As String = Path.Combine(If(Environment.GetEnvironmentVariable("LOGS"), "/tmp/security-logs"), "mail")
    Private ReadOnly process As Process

    Public Sub New()
        Database.Execute("drop table if exists mobiletests_settings; create table mobiletests_settings as select * from systemsettings")
        Database.Seed()
        If Not Open(Port) Then process = Local.Start("bash", "run.sh mobile", Port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        process?.Kill(True)
        Database.Execute("delete from systemsettings; insert into systemsettings select * from mobiletests_settings; drop table mobiletests_settings")
    End Sub

End Class

<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

''' <summary>A phone's session with the mobile site: keeps its cookies.</summary>
Public Class Phone

    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri(Site.Root), .Timeout = TimeSpan.FromMinutes(2)}
    Public Status As HttpStatusCode
    Public Location As String

    Public Function [Get](url As String) As String
        Return Send(New HttpRequestMessage(HttpMethod.Get, url))
    End Function

    ''' <summary>Posts a JSON body, as the list pages' data sources do.</summary>
    Public Function PostJson(url As String, json As String) As String
        Return Send(New HttpRequestMessage(HttpMethod.Post, url) With {.Content = New StringContent(json, Encoding.UTF8, "application/json")})
    End Function

    Public Function Post(url As String, ParamArray fields() As String) As String
        Dim values As New Dictionary(Of String, String)
        For i As Integer = 0 To fields.Length - 1 Step 2
            values(fields(i)) = fields(i + 1)
        Next
        Return Send(New HttpRequestMessage(HttpMethod.Post, url) With {.Content = New FormUrlEncodedContent(values)})
    End Function

    ''' <summary>Opens the login page (the gates and the settings are read there), then posts the login.</summary>
    Public Function Login(action As String, ParamArray fields() As String) As String
        [Get]("/Account/Login")
        Return Post(action, fields)
    End Function

    Private Function Send(request As HttpRequestMessage) As String
        Using response As HttpResponseMessage = client.Send(request)
            Status = response.StatusCode
            Location = If(response.Headers.Location?.OriginalString, "")
            Return response.Content.ReadAsStringAsync().Result
        End Using
    End Function

End Class

''' <summary>The test data, written straight into the database behind the SQL Server stand-in.</summary>
Public Module Database

    ' The encryption key that the database's share Secret3 and mobile/web.config's Secret1 join to.
    Public Const EncryptionKey As String = "a351073cd4b0187e7da613212eb7a55d2305d2386f6b88a7de73a27f64b8d5a2"
    Public Const User As String = "mobileuser"
    Public ReadOnly GoogleKey As Byte() = Encoding.ASCII.GetBytes("12345678901234567890")
    Public Const OtpKey As String = "GEZDGNBVGY3TQOJQGEZDGNBVGY3TQOJQ" ' base32 of "12345678901234567890"

    ''' <summary>AES_Encrypt of the site: Rijndael, 256-bit key and block, CBC, PKCS7, the IV after the ciphertext.</summary>
    Public Function Encrypt(text As String) As Byte()
        Dim iv = RandomNumberGenerator.GetBytes(32)
        Dim cipher As New PaddedBufferedBlockCipher(New CbcBlockCipher(New RijndaelEngine(256)), New Pkcs7Padding())
        cipher.Init(True, New ParametersWithIV(New KeyParameter(Convert.FromHexString(EncryptionKey)), iv))
        Return cipher.DoFinal(Encoding.UTF8.GetBytes(text)).Concat(iv).ToArray()
    End Function

    Public Function Execute(sql As String, ParamArray values() As Object) As Object
        Using connection As New Npgsql.NpgsqlConnection("Host=/var/run/postgresql;Username=root;Database=passwordstate")
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New Npgsql.NpgsqlParameter With {.Value = value})
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Forms-based sign-in with the login option under test (0, the built-in PIN, by default), the gates open, the failed-login alert on after 3 failures and temporary PINs lasting 10 minutes.</summary>
    Public Sub Settings(Optional opt As Integer = 0)
        Execute("update systemsettings set mobilebuildno = '7772', mobileaccessenabled = true, forcessl = false, mobilebrutforceattempts = 3, formsbasedauthentication = true, " &
                "maintenancemodeuserid = null, failedloginattemptsalert = true, failedloginthresholdcount = 3, temppincodeexpires = 10, mobileauthenticationoption = " & opt)
    End Sub

    ''' <summary>The audited failed logins of this user ID, with any domain prefix, as a user ID the database does not hold.</summary>
    Public Function UnrecordedLoginFailures(userID As String) As Long
        Return CLng(Execute("select count(*) from auditing where activity = 'Login Attempt Failed' and description like '%' || $1 || ''' from the IP%not currently recorded%'", userID))
    End Function

    Public Sub Seed()
        Settings()
        Execute("delete from useraccounts where userid = $1", User)
        Execute("insert into useraccounts (userid, firstname, surname, emailaddress, enabled, mobilehomepage, mobilemaxrecords, cultureinfo, mobileaccesspin, tempPinCodeEmailAddress, " &
                "googletfsecretkey, otpsecretkey, otptype, totptimestep, totpclockdrift, radiususername, duousername, safenetusername, authanvilusername, securiduserid) " &
                "values ($1, 'Mo', 'Bile', 'mo@security.test', true, 'L', 50, 'en-US', $2, $3, $4, $5, '0', 30, 0, $1, $1, $1, $1, $1)",
                User, Encrypt(User & "¿1234"), Encrypt(User & "¿mo@security.test"), Encrypt(User & "¿" & Convert.ToBase64String(GoogleKey)), Encrypt(User & "¿" & OtpKey))
        Execute("delete from passwords where passwordlistid in (9001, 9002)")
        Execute("delete from passwordlistsacl where passwordlistid in (9001, 9002)")
        Execute("delete from passwordlists where passwordlistid in (9001, 9002)")
        Execute("insert into passwordlists (passwordlistid, passwordlist, description, treepath, imagefilename, folder, passwordstrengthpolicyid, passwordgeneratorid) values (9001, 'Mobile Servers', 'Servers for the phone', '\', 'servers.png', false, 1, 0), " &
                "(9002, 'Hidden List', 'Not for the phone', '\', '', false, 1, 0)")
        Execute("insert into passwordlistsacl (passwordlistid, userid, permissions, mobileaccess) values (9001, $1, 'A', true), (9002, $1, 'A', false)", User)
        Execute("insert into passwords (passwordid, passwordlistid, title, username, description, accounttypeid, deleted, password) values (9101, 9001, 'Mail Server', 'root', 'the mail relay', 0, false, $1), " &
                "(9102, 9002, 'Hidden', 'x', '', 0, false, $2)", Encrypt("9101¿S3cret!"), Encrypt("9102¿nope"))
    End Sub

End Module
