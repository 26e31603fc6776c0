Imports System.Diagnostics
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text.Json
Imports Org.BouncyCastle.Crypto.Engines
Imports Org.BouncyCastle.Crypto.Modes
Imports Org.BouncyCastle.Crypto.Paddings
Imports Org.BouncyCastle.Crypto.Parameters

''' <summary>Starts the API with ./run.sh api, writes the test data before its first request (it reads
''' SystemSettings at start), then the web site (./run.sh web) that writes some of the data the API reads; stops both after the tests.</summary>
Public Class Api
    Implements IDisposable

    ''' <summary>The port is 8081, or PORT where several sites run side by side.</summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("PORT"), "8081"))
    Public Shared ReadOnly Root As String = "http://127.0.0.1:" & Port
    ' The encryption key that web.config Secret1 and SystemSettings.Secret3 join to.
    Public Const EncryptionKey As String = "a351073cd4b0187e7da613212eb7a55d2305d2386f6b88a7de73a27f64b8d5a2"
    Public Const SystemKey As String = "system-key-t1", ListKey As String = "list-key-t1", HostsKey As String = "hosts-key-t1",
                 GeneratorKey As String = "generator-key-t1", UserKey As String = "user-key-t1", SessionKey As String = "session-key-t1"
    Public Const User As String = "SECURITY\apitest"
    Public Shared ReadOnly Run As String = Guid.NewGuid().ToString("N").Substring(0, 8)
    Public ListID, GeneratorID, ScriptID As Integer
    Private ReadOnly process As Process, web As Site
    Private Shared ReadOnly Http As New HttpClient With {.BaseAddress = New Uri(Root), .Timeout = TimeSpan.FromMinutes(3)}

    Public Sub New()
        process = Start("bash", "run.sh api", Port)
        Seed()
        web = New Site()
    End Sub

    Private Sub Seed()
        Execute("update systemsettings set apikey = $1, hostsapikey = $2, passwordgeneratorapikey = $3, preventapikeyqs = false, apiallowedipranges = null, " &
                "forcessl = false, maintenancemodeuserid = null, allowpreventauditing = true, syncLinkedPasswordDeleteStatus = false",
                Encrypt("GodMode¿" & SystemKey), Encrypt(HostsKey), Encrypt(GeneratorKey))
        Dim policy = Execute("insert into passwordstrengthpolicies (policyname, policydescription, calculationweightings, compliancemandatory, passwordstrengthcompliance, preferredpasswordlength) " &
                             "values ('API tests', '', '1;1;1;1;1', false, 0, 12) returning passwordstrengthpolicyid")
        GeneratorID = Execute("insert into passwordgenerators (generatorname, generatordescription, pg_minlength, pg_maxlength, pg_lowercasechars, pg_uppercasechars, pg_numericchars, pg_specialchars, pg_includealphaspecial, " &
                              "pg_specialcharstext, pg_bracketcharstext, pg_excludechars, pg_pattern, pg_prefixappendwords, pg_separatewordswith, pg_numberofwords, pg_maximumwordlength) " &
                              "values ('API tests', '', 12, 16, true, true, true, false, true, '', '', '', '', 'A', '', 0, 0) returning passwordgeneratorid")
        ListID = Execute("insert into passwordlists (passwordlist, description, treepath, allowexport, passwordstrengthpolicyid, passwordgeneratorid, passwordresetenabled, passwordresetschedule, addDaysToExpiryDate) " &
                         "values ($1, 'seeded', '\', true, $2, $3, true, '00:00', 0) returning passwordlistid", "API tests " & Run, policy, GeneratorID)
        ListSettings("True:True:True:True:False:False")
        Dim field = "False;False;;1;;;;False"
        Execute("insert into passwordlistcolumnsettings (passwordlistid, username_settings, description_settings, accounttype_settings, url_settings, password_settings, passwordstrength_settings, expirydate_settings, notes_settings, " &
                String.Join(", ", Enumerable.Range(1, 10).Select(Function(n) "genericfield" & n & "_settings")) & ") values ($1, 'True;False', 'True;False', 'True;False', 'True;False', 'True;True', 'True', 'True;False', 'True;False'" &
                String.Concat(Enumerable.Repeat(", '" & field & "'", 10)) & ")", ListID)
        ' Into the tree after its column settings, as the API adds a list (a list placed there without them gets the defaults).
        Execute("insert into treeviewstate (passwordlistid, parentlistid) values ($1, 0)", ListID)
        Execute("delete from useraccounts where userid = $1", User)
        Execute("insert into useraccounts (userid, firstname, surname, emailaddress, apikey, remotesessionapikey) values ($1, 'Api', 'Tester', 'apitest@example.com', $2, $3)",
                User, Encrypt(User & "¿" & UserKey), Encrypt(User & "¿" & SessionKey))
        ' Lists other suites write without API rights get per-list API calls all off.
        For Each id In CStr(Execute("select string_agg(passwordlistid::text, ',') from passwordlists where authorisedapicalls is null") & "").Split(",", StringSplitOptions.RemoveEmptyEntries)
            Execute("update passwordlists set authorisedapicalls = $1 where passwordlistid = $2", Encrypt(id & "¿False:False:False:False:False:False"), CInt(id))
        Next
        ScriptID = Execute("insert into scripts default values returning scriptid")
    End Sub

    ''' <summary>The seeded list's per-list API permissions, colon-separated flags.</summary>
    Public Sub ListSettings(flags As String)
        Execute("update passwordlists set apikey = $1, authorisedapicalls = $2 where passwordlistid = $3", Encrypt(ListID & "¿" & ListKey), Encrypt(ListID & "¿" & flags), ListID)
    End Sub

    ''' <summary>Recycles the API (as a change of web.config does), so that it reads SystemSettings again.</summary>
    Public Shared Sub Restart(ready As Func(Of Boolean))
        Dim config = Path.Combine(Repo, "api", "web.config")
        File.WriteAllText(config, File.ReadAllText(config))
        Dim until As DateTime = DateTime.Now.AddMinutes(2)
        Do Until ready()
            If DateTime.Now > until Then Throw New Exception("the API did not restart")
            Threading.Thread.Sleep(1000)
        Loop
    End Sub

    ''' <summary>AES_Encrypt of the API: Rijndael, 256-bit key and block, CBC, PKCS7, the IV after the ciphertext.</summary>
    Public Shared Function Encrypt(text As String) As Byte()
        Dim iv = RandomNumberGenerator.GetBytes(32)
        Dim cipher As New PaddedBufferedBlockCipher(New CbcBlockCipher(New RijndaelEngine(256)), New Pkcs7Padding())
        cipher.Init(True, New ParametersWithIV(New KeyParameter(Convert.FromHexString(EncryptionKey)), iv))
        Return cipher.DoFinal(Encoding.UTF8.GetBytes(text)).Concat(iv).ToArray()
    End Function

    Public Shared Function Execute(sql As String, ParamArray values() As Object) As Object
        Using connection As New Npgsql.NpgsqlConnection("Host=/var/run/postgresql;Username=root;Database=passwordstate")
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New Npgsql.NpgsqlParameter With {.Value = If(value, DBNull.Value)})
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>One call: the status and the body; key goes in the APIKey header, json or bytes in the body.</summary>
    Public Shared Function [Call](method As String, url As String, Optional key As String = Nothing, Optional json As String = Nothing,
                                  Optional bytes As Byte() = Nothing, Optional header As String = Nothing, Optional value As String = Nothing) As (Status As HttpStatusCode, Body As String)
        Dim request As New HttpRequestMessage(New HttpMethod(method), url)
        If key IsNot Nothing Then request.Headers.Add("APIKey", key)
        If header IsNot Nothing Then request.Headers.Add(header, value)
        If json IsNot Nothing Then request.Content = New StringContent(json, Encoding.UTF8, "application/json")
        If bytes IsNot Nothing Then request.Content = New ByteArrayContent(bytes)
        If method = "POST" AndAlso request.Content Is Nothing Then request.Content = New ByteArrayContent({})
        Using response = Http.Send(request)
            Return (response.StatusCode, response.Content.ReadAsStringAsync().Result)
        End Using
    End Function

    Public Shared Function Json(text As String) As JsonElement
        Return JsonDocument.Parse(text).RootElement
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        web.Dispose()
        process.Kill(True)
    End Sub

End Class

<CollectionDefinition("api")>
Public Class ApiCollection
    Implements ICollectionFixture(Of Api)
End Class
