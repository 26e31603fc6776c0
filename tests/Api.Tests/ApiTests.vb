Imports Api.Tests.Api

''' <summary>One test for each route group of the API, then the checks those routes share.</summary>
<Collection("api")>
Public Class ApiTests

    ''' <summary>
    ''' The fixture xUnit shares across the "api" collection; ListID, GeneratorID and ScriptID are
    ''' read from it, while the keys and helpers are imported as shared members.
    ''' </summary>
    Private ReadOnly api As Api

    Public Sub New(api As Api)
        Me.api = api
    End Sub

    ''' <summary>
    ''' Posts with the list key and returns the new PasswordID, failing the test unless the status
    ''' is 201. The title and password are spliced into the JSON without escaping, so they must hold
    ''' no quote or backslash.
    ''' </summary>
    Private Function AddPassword(title As String, Optional password As String = "Tr1cky!Secret#77") As Integer
        Dim r = [Call]("POST", "/api/passwords", ListKey, "{""PasswordListID"":""" & api.ListID & """,""Title"":""" & title & """,""UserName"":""svc"",""Password"":""" & password & """}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        Return Json(r.Body).GetProperty("PasswordID").GetInt32()
    End Function

    <Fact>
    Public Sub Passwords_AddAndGetOneListAndAll()
        Dim id = AddPassword("Add " & Run)
        ' A GET by ID answers an array, so element 0 is the password, returned in plain text.
        Assert.Equal("Tr1cky!Secret#77", Json([Call]("GET", "/api/passwords/" & id, ListKey).Body)(0).GetProperty("Password").GetString())
        ' The same title is found through the list route with the list key and through the
        ' all-lists route with the system key.
        Assert.Contains("Add " & Run, [Call]("GET", "/api/passwords/" & api.ListID & "?QueryAll", ListKey).Body)
        Assert.Contains("Add " & Run, [Call]("GET", "/api/passwords?QueryAll", SystemKey).Body)
    End Sub

    <Fact>
    Public Sub Passwords_UpdateAndQueuedReset()
        Dim id = AddPassword("Update " & Run)
        ' The PUT's answer is an array whose first element carries the stored password.
        Dim r = [Call]("PUT", "/api/passwords", ListKey, "{""PasswordID"":""" & id & """,""Title"":""Updated " & Run & """,""Password"":""N3w!Secret#88""}")
        Assert.Equal("N3w!Secret#88", Json(r.Body)(0).GetProperty("Password").GetString())
        Assert.Equal("Updated " & Run, CStr(Execute("select title from passwords where passwordid = $1", id)))
        ' Two history rows: one written when the password was added (PasswordHistory_Get sees one
        ' right after adding) and one for this update.
        Assert.Equal(2L, CLng(Execute("select count(*) from passwordhistory where passwordid = $1", id)))
        ' A host and the seeded script make the password reset-enabled. The test then expects a
        ' PUT of a new password to answer it as NewPassword and to queue exactly one reset task.
        Dim host = Execute("insert into hosts (hostname) values ($1) returning hostid", "reset-" & Run)
        Execute("update passwords set passwordresetenabled = true, hostid = $2, scriptid = $3 where passwordid = $1", id, host, api.ScriptID)
        r = [Call]("PUT", "/api/passwords", ListKey, "{""PasswordID"":""" & id & """,""Password"":""Reset!Secret#99""}")
        Assert.Equal("Reset!Secret#99", Json(r.Body)(0).GetProperty("NewPassword").GetString())
        Assert.Equal(1L, CLng(Execute("select count(*) from resettasksqueue where passwordid = $1", id)))
    End Sub

    <Fact>
    Public Sub Passwords_DeleteToRecycleBinAndForGood()
        Dim id = AddPassword("Delete " & Run)
        ' MoveToRecycleBin=true only sets the deleted flag; the row stays until the second DELETE
        ' with false removes it.
        Assert.Equal(HttpStatusCode.NoContent, [Call]("DELETE", "/api/passwords/" & id & "?MoveToRecycleBin=true", ListKey).Status)
        Assert.True(CBool(Execute("select deleted from passwords where passwordid = $1", id)))
        Assert.Equal(HttpStatusCode.NoContent, [Call]("DELETE", "/api/passwords/" & id & "?MoveToRecycleBin=false", ListKey).Status)
        Assert.Equal(0L, CLng(Execute("select count(*) from passwords where passwordid = $1", id)))
        ' The permanent delete must leave one audit row on the seeded list naming the password's
        ' title.
        Assert.Equal(1L, CLng(Execute("select count(*) from auditing where passwordlistid = $1 and description like $2", api.ListID, "%permanently deleted the Password 'Delete " & Run & "'%")))
    End Sub

    <Fact>
    Public Sub PasswordLists_AddGetAndList()
        ' NestUnderFolderID 0 places the list at the root; the system key may add lists, where the
        ' list key is tied to the seeded list.
        Dim r = [Call]("POST", "/api/passwordlists", SystemKey, "{""PasswordList"":""Added " & Run & """,""Description"":""d"",""NestUnderFolderID"":""0""}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        Dim id = Json(r.Body).GetProperty("PasswordListID").GetInt32()
        Assert.Contains("Added " & Run, [Call]("GET", "/api/passwordlists/" & id, SystemKey).Body)
        Assert.Contains("Added " & Run, [Call]("GET", "/api/passwordlists", SystemKey).Body)
        ' The new list must be found three ways: by its ID, in the full listing and by a name
        ' search.
        Assert.Contains("Added " & Run, [Call]("GET", "/api/searchpasswordlists?PasswordList=Added " & Run, SystemKey).Body)
    End Sub

    ''' <summary>A list the API adds (copying the settings of another list when given one), with the admin's rights.</summary>
    Private Shared Function NewList(name As String, Optional copyFrom As Integer = 0) As Integer
        ' The doubled backslash is JSON escaping, so the admin's user ID SECURITY\admin gets
        ' permission A. A copyFrom of 0 leaves CopySettingsFromPasswordListID out of the request.
        Dim r = [Call]("POST", "/api/passwordlists", SystemKey, "{""PasswordList"":""" & name & """,""Description"":""d"",""NestUnderFolderID"":""0"",""ApplyPermissionsForUserID"":""SECURITY\\admin"",""Permission"":""A""" &
                       If(copyFrom = 0, "", ",""CopySettingsFromPasswordListID"":""" & copyFrom & """") & "}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        Return Json(r.Body).GetProperty("PasswordListID").GetInt32()
    End Function

    ''' <summary>A list the API adds, with a password of the same title, saved by the admin on the web site's list settings page with these fields.</summary>
    Private Shared Function WebSavedList(name As String, ParamArray fields() As String) As Integer
        Dim id = NewList(name)
        ' This add's status is not checked; only the later saving of the settings is asserted.
        [Call]("POST", "/api/passwords", SystemKey, "{""PasswordListID"":""" & id & """,""Title"":""" & name & """,""Password"":""Tr1cky!Secret#77""}")
        Dim browser As New Browser()
        browser.OpenListSettings(name)
        ' fields are name and value pairs posted with the SaveButton postback, such as "APIKey"
        ' followed by the key.
        browser.PostBack("/passwords/shared/editpasswordlist.aspx", "SaveButton", fields)
        ' The page holds a PasswordListSettingsSaved( call only when saving succeeded, so a
        ' refused save fails here rather than later.
        Assert.Contains("PasswordListSettingsSaved(", browser.Page)
        Return id
    End Function

    <Fact>
    Public Sub PasswordLists_AListTheApiAddsTakesPasswords()
        Dim id = NewList("Takes " & Run)
        For Each title In {"One ", "Two "}
            ' A list the API added must take passwords under the system key, once for each of the
            ' two titles.
            Assert.Equal(HttpStatusCode.Created, [Call]("POST", "/api/passwords", SystemKey, "{""PasswordListID"":""" & id & """,""Title"":""" & title & Run & """,""Password"":""Tr1cky!Secret#77""}").Status)
        Next
    End Sub

    <Fact>
    Public Sub PasswordLists_TheKeySavedOnTheWebSiteOpensTheListAndItsRemoteDesktopManagerEntry()
        Dim key = "web-key-" & Run
        Dim id = WebSavedList("Keyed " & Run, "APIKey", key)
        ' The key typed on the web site must open the list through the APIKey header.
        Assert.Contains("Keyed " & Run, [Call]("GET", "/api/passwordlists/" & id, key).Body)
        ' The same key sent only in the query string must also find the list among the Remote
        ' Desktop Manager entries.
        Assert.Contains("Keyed " & Run, [Call]("GET", "/api/remotedesktopmanager?APIKey=" & key).Body)
    End Sub

    ''' <summary>The allowed IP ranges typed one a line on the web site (the browser posts CR LF) each let their address in.</summary>
    <Fact>
    Public Sub PasswordLists_AllowedIPRangesSavedOneALineOnTheWebSiteEachLetTheirAddressIn()
        Dim key = "ranges-key-" & Run
        ' The two addresses are joined by vbCrLf, as a browser posts a multi-line box.
        Dim id = WebSavedList("Ranges " & Run, "APIKey", key, "APIAllowedIPRanges", "10.3.3.1" & Microsoft.VisualBasic.vbCrLf & "10.3.3.2")
        ' The request claims the first address through X-Forwarded-For.
        Assert.Equal(HttpStatusCode.OK, [Call]("GET", "/api/passwordlists/" & id, key, header:="X-Forwarded-For", value:="10.3.3.1").Status)
    End Sub

    ''' <summary>The source has a separate password and no API key; the copy takes its settings and column settings, and no default ones besides.</summary>
    <Fact>
    Public Sub PasswordLists_SettingsAreCopiedFromAListSavedOnTheWebSite()
        ' AuthenticationType 1 with a list password, and generic field 1 turned on with the text
        ' "Size".
        Dim source = WebSavedList("Source " & Run, "AuthenticationType", "1", "Password", "list-secret", "GenericField1CheckBox", "on", "GenericField1Textbox", "Size")
        Dim copy = NewList("Copy " & Run, source)
        Assert.Equal(1, CInt(Execute("select authenticationtype from passwordlists where passwordlistid = $1", copy)))
        ' string_agg joins every settings row of the list with "|". A default row written beside
        ' the copied one would make the copy's value longer, and the Equal below would fail.
        Dim columnSettings = Function(id As Integer) CStr(Execute("select string_agg(genericfield1_settings, '|') from passwordlistcolumnsettings where passwordlistid = $1", id))
        ' The checked box gives the leading True, and the typed text is the third part, as in the
        ' seeded "False;False;;1;;;;False" shape.
        Assert.StartsWith("True;False;Size;", columnSettings(source))
        Assert.Equal(columnSettings(source), columnSettings(copy))
        ' A list saved with no key is left out of the Remote Desktop Manager's key lookup.
        Assert.Equal(HttpStatusCode.OK, [Call]("GET", "/api/remotedesktopmanager?APIKey=" & SystemKey).Status)
    End Sub

    <Fact>
    Public Sub PasswordLists_EverySharedListIsListed()
        WebSavedList("Listed " & Run)
        Dim r = [Call]("GET", "/api/passwordlists", SystemKey)
        Assert.Equal(HttpStatusCode.OK, r.Status)
        ' The count includes the lists other suites wrote, so every shared list that is not a
        ' folder must appear, not only this run's.
        Assert.Equal(CLng(Execute("select count(*) from passwordlists where not privatepasswordlist and not folder")), CLng(Json(r.Body).GetArrayLength()))
    End Sub

    <Fact>
    Public Sub Folders_AddAndGet()
        Dim r = [Call]("POST", "/api/folders", SystemKey, "{""FolderName"":""Folder " & Run & """,""Description"":""f"",""NestUnderFolderID"":""0""}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        ' FolderID comes back as a JSON string, hence CInt before it binds to the query.
        Assert.True(CBool(Execute("select folder from passwordlists where passwordlistid = $1", CInt(Json(r.Body).GetProperty("FolderID").GetString()))))
        Assert.Contains("Folder " & Run, [Call]("GET", "/api/folders?FolderName=Folder " & Run, SystemKey).Body)
    End Sub

    <Fact>
    Public Sub SearchPasswords_FreeTextAndCriteria()
        Dim id = AddPassword("Search " & Run)
        ' The list route searches free text within one list; the all-lists route below matches by
        ' title.
        Assert.Contains("Search " & Run, [Call]("GET", "/api/searchpasswords/" & api.ListID & "?Search=Search " & Run, ListKey).Body)
        Assert.Contains("Search " & Run, [Call]("GET", "/api/searchpasswords?Title=Search " & Run, SystemKey).Body)
        ' One account type by its ID, another by its name.
        Dim typed = AddPassword("Typed " & Run)
        Dim byID = Execute("insert into accounttypes (accounttype) values ($1) returning accounttypeid", "ByID " & Run)
        Execute("update passwords set accounttypeid = $1 where passwordid = $2", byID, id)
        Execute("update passwords set accounttypeid = $1 where passwordid = $2", Execute("insert into accounttypes (accounttype) values ($1) returning accounttypeid", "ByName " & Run), typed)
        ' Both passwords are expected, so the ID and name criteria widen the search rather than
        ' narrow it to passwords matching both.
        Dim body = [Call]("GET", "/api/searchpasswords?AccountTypeID=" & byID & "&AccountType=ByName " & Run, SystemKey).Body
        Assert.Contains("Search " & Run, body)
        Assert.Contains("Typed " & Run, body)
    End Sub

    <Fact>
    Public Sub PasswordHistory_Get()
        Dim id = AddPassword("History " & Run)
        ' A password that was only added has exactly one history entry.
        Assert.Equal(1, Json([Call]("GET", "/api/passwordhistory/" & id, ListKey).Body).GetArrayLength())
    End Sub

    <Fact>
    Public Sub Documents_UploadAndDownload()
        Dim id = AddPassword("Document " & Run)
        ' The same upload and download run once for a password and once for the seeded list.
        For Each target In {"password/" & id, "passwordlist/" & api.ListID}
            Dim content = Encoding.UTF8.GetBytes("document of " & target)
            Dim r = [Call]("POST", "/api/document/" & target & "?DocumentName=" & Run & ".txt", ListKey, bytes:=content)
            Assert.Equal(HttpStatusCode.Created, r.Status)
            ' The upload's answer gives DocumentID as a string, which goes straight into the
            ' download URL.
            Dim documentID = Json(r.Body).GetProperty("DocumentID").GetString()
            ' The download route takes only the kind ("password" or "passwordlist") and the
            ' document ID, and answers the raw bytes as the body.
            Assert.Equal("document of " & target, [Call]("GET", "/api/document/" & target.Split("/")(0) & "/" & documentID, ListKey).Body)
        Next
    End Sub

    <Fact>
    Public Sub Hosts_AddGetAndDelete()
        ' The hosts routes take the hosts key, and the host is later deleted by its name in the
        ' URL.
        Dim r = [Call]("POST", "/api/hosts", HostsKey, "{""HostName"":""host-" & Run & """,""HostType"":""Windows"",""OperatingSystem"":""Windows Server 2019""}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        Assert.Contains("host-" & Run, [Call]("GET", "/api/hosts?HostName=host-" & Run, HostsKey).Body)
        Assert.Equal(HttpStatusCode.NoContent, [Call]("DELETE", "/api/hosts/host-" & Run, HostsKey).Status)
        Assert.Equal(0L, CLng(Execute("select count(*) from hosts where hostname = $1", "host-" & Run)))
    End Sub

    <Fact>
    Public Sub Dependencies_Add()
        Dim id = AddPassword("Dependency " & Run)
        ' The dependency names its host by HostName, so the host is added first; this add's status
        ' is not checked.
        [Call]("POST", "/api/hosts", HostsKey, "{""HostName"":""dep-" & Run & """,""HostType"":""Windows"",""OperatingSystem"":""Windows Server 2019""}")
        Dim r = [Call]("POST", "/api/dependencies", ListKey, "{""PasswordID"":""" & id & """,""ScriptID"":""" & api.ScriptID & """,""DependencyType"":""Windows Service"",""DependencyName"":""svc-" & Run & """,""HostName"":""dep-" & Run & """}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        ' One reset task row must carry the dependency's name for this password.
        Assert.Equal(1L, CLng(Execute("select count(*) from resettasks where passwordid = $1 and dependencyname = $2", id, "svc-" & Run)))
    End Sub

    <Fact>
    Public Sub PasswordGenerators_BothRoutes()
        Dim passwords = Json([Call]("GET", "/api/generatepassword?PasswordGeneratorID=" & api.GeneratorID & "&Qty=3", GeneratorKey).Body)
        ' Qty decides the count, and every length must fall within the seeded generator's 12 to
        ' 16.
        Assert.Equal(3, passwords.GetArrayLength())
        Assert.All(passwords.EnumerateArray(), Sub(p) Assert.InRange(p.GetProperty("Password").GetString().Length, 12, 16))
        ' The web-tier route answers a single password.
        Assert.Equal(1, Json([Call]("GET", "/api/generatepasswordwebtier?PasswordGeneratorID=" & api.GeneratorID, GeneratorKey).Body).GetArrayLength())
        ' A one-digit pattern has eight values, so eight passwords are the eight digits, none twice.
        Dim digit = Execute("insert into passwordgenerators (generatorname, generatordescription, pg_generatepattern, pg_pattern, pg_specialcharstext, pg_bracketcharstext, pg_excludechars, pg_prefixappendwords, pg_separatewordswith) " &
                            "values ('Digit', '', true, 'n', '', '', '', 'A', '') returning passwordgeneratorid")
        passwords = Json([Call]("GET", "/api/generatepassword?PasswordGeneratorID=" & digit & "&Qty=8", GeneratorKey).Body)
        ' Distinct counts unique values, so eight only if no digit repeats.
        Assert.Equal(8, passwords.EnumerateArray().Select(Function(p) p.GetProperty("Password").GetString()).Distinct().Count())
    End Sub

    <Fact>
    Public Sub GeneratePasswordWebTier_TheSeededAdminsOwnOptions()
        ' The user ID sits in the path with a hyphen where its backslash would be.
        Dim password = Json([Call]("GET", "/api/generatepasswordwebtier/SECURITY-admin", GeneratorKey).Body)(0).GetProperty("Password").GetString()
        Assert.InRange(password.Length, 12, 16)
    End Sub

    <Fact>
    Public Sub RemoteDesktopManager_KeyTypeListsAndEntries()
        Dim id = AddPassword("RDM " & Run)
        ' ReturnKeyType with a list key must name the kind of key, "Password List".
        Assert.Contains("Password List", [Call]("GET", "/api/remotedesktopmanager?APIKey=" & ListKey & "&ReturnKeyType=true").Body)
        ' The system key sees the seeded list by its run-specific name, and the list key below
        ' sees the list's entries.
        Assert.Contains("API tests " & Run, [Call]("GET", "/api/remotedesktopmanager?APIKey=" & SystemKey).Body)
        Assert.Contains("RDM " & Run, [Call]("GET", "/api/remotedesktopmanager/" & api.ListID & "?APIKey=" & ListKey).Body)
    End Sub

    <Fact>
    Public Sub RemoteSessionLauncher_ReturnsTheUsersKey()
        ' Each character of User is XORed with a character of "9119" from index 1 onward, cycling,
        ' and written as two hex digits. 'S' (0x53) with '1' (0x31) gives "62", and 'E' (0x45)
        ' with '1' gives "74"; the third character takes '9'.
        Dim code = String.Concat(Enumerable.Range(0, User.Length).Select(Function(i) (Convert.ToInt32(User(i)) Xor Convert.ToInt32("9119".Chars((i + 1) Mod 4))).ToString("X2"))) ' the XOR "9119" form
        ' The launcher is called with no API key; the encoded user ID in the UserID header alone
        ' must return that user's session key, decrypted.
        Dim r = [Call]("POST", "/api/remotesessionlauncher", header:="UserID", value:=code)
        Assert.Equal(SessionKey, Json(r.Body).GetProperty("APIKey").GetString())
    End Sub

    <Fact>
    Public Sub SelfDestruct_ReadsTheMessageOnce()
        Execute("insert into selfdestruct (encryptedurl, encryptedmessage, noviews, fromuserid, fromemailaddress, fromfirstname, passwordid, passwordlistid, sentat, expiresat) " &
                "values ($1, $2, 2, $3, $4, 'Api', 0, 0, now(), now() + interval '1 day')", Encrypt("code-" & Run), Encrypt("the message"), User, Run & "@example.com")
        Assert.Equal("the message", Json([Call]("GET", "/api/selfdestruct/code-" & Run).Body)(0).GetProperty("Message").GetString())
        ' Newest row of this user, the one just inserted; one read lowers the views left from 2 to
        ' 1.
        Assert.Equal(1, CInt(Execute("select noviews from selfdestruct where fromuserid = $1 order by selfdestructid desc limit 1", User)))
        ' Reading also queues exactly one notice, sent to the sender's address, which is unique to
        ' this run.
        Assert.Equal(1L, CLng(Execute("select count(*) from queuedemail where category = 'Self Destruct Message Read' and toemailaddress = $1", Run & "@example.com")))
    End Sub

    <Fact>
    Public Sub QueuedEmail_IsWritten()
        ' Called with no key; the row is found by its run-specific recipient address.
        Dim r = [Call]("POST", "/api/queuedemail", json:="{""Category"":""Password Added"",""ToEmailAddress"":""" & Run & "@example.com"",""ToFirstName"":""T"",""EmailDate"":""2026-01-02"",""PasswordListID"":""0"",""PasswordID"":""0""}")
        Assert.Equal(HttpStatusCode.Created, r.Status)
        Assert.Equal(1L, CLng(Execute("select count(*) from queuedemail where toemailaddress = $1", Run & "@example.com")))
    End Sub

    <Fact>
    Public Sub HighAvailability_ReportsTheDatabase()
        ' success comes back as the string "True", not a JSON boolean.
        Assert.Equal("True", Json([Call]("GET", "/api/highavailability").Body).GetProperty("success").GetString())
    End Sub

    <Fact>
    Public Sub WebCharts_TopActivityForTheUser()
        AddPassword("Chart " & Run)
        ' Only for a list the user has access to.
        Assert.Equal(HttpStatusCode.Forbidden, [Call]("GET", "/api/webcharts/TopActivity/" & User.Replace("\", "¿") & "?PasswordListID=" & api.ListID, UserKey).Status)
        ' Grants the test user view rights on the seeded list.
        Execute("insert into passwordlistsacl (passwordlistid, userid, permissions) values ($1, $2, 'V')", api.ListID, User)
        Dim r = [Call]("GET", "/api/webcharts/TopActivity/" & User.Replace("\", "¿") & "?PasswordListID=" & api.ListID, UserKey)
        ' The password was added through the API, so the activity it lists is recorded under the
        ' user WebAPI.
        Assert.Contains("""UserID"":""WebAPI""", r.Body)
        ' A wrong key gives 401, so an unknown key is told apart from a known key lacking rights
        ' (403).
        Assert.Equal(HttpStatusCode.Unauthorized, [Call]("GET", "/api/webcharts/TopActivity/" & User.Replace("\", "¿") & "?PasswordListID=" & api.ListID, "wrong").Status)
    End Sub

    <Fact>
    Public Sub DocumentationPage_IsServed()
        Assert.Contains("API Documentation page", [Call]("GET", "/").Body)
    End Sub

    ' The checks the routes share.

    <Fact>
    Public Sub ApiKey_MissingOrWrongIsRefused()
        Dim id = AddPassword("Key " & Run)
        ' A wrong key and a missing key are both 401.
        Assert.Equal(HttpStatusCode.Unauthorized, [Call]("GET", "/api/passwords/" & id, "wrong").Status)
        Assert.Equal(HttpStatusCode.Unauthorized, [Call]("GET", "/api/passwords/" & id).Status)
        ' A key in the query string is accepted while preventapikeyqs is false, as Seed leaves it.
        Assert.Equal(HttpStatusCode.OK, [Call]("GET", "/api/passwords/" & id & "?APIKey=" & ListKey).Status)
    End Sub

    <Fact>
    Public Sub PreventAPIKeyQS_RefusesAKeyInTheQueryString()
        ' The API reads this switch only at start, so each change is followed by a Restart whose
        ' readiness check polls until the query-string key gets the expected answer.
        Execute("update systemsettings set preventapikeyqs = true")
        Try
            Restart(Function() [Call]("GET", "/api/folders?APIKey=" & SystemKey).Status = HttpStatusCode.Forbidden)
            ' The header key keeps working, and a hosts key in the query string is refused as
            ' well.
            Assert.Equal(HttpStatusCode.OK, [Call]("GET", "/api/folders", SystemKey).Status)
            Assert.Equal(HttpStatusCode.Forbidden, [Call]("GET", "/api/hosts?APIKey=" & HostsKey).Status)
        Finally
            Execute("update systemsettings set preventapikeyqs = false")
            ' Waiting until the query-string key works again restores the state the other tests
            ' expect.
            Restart(Function() [Call]("GET", "/api/folders?APIKey=" & SystemKey).Status = HttpStatusCode.OK)
        End Try
    End Sub

    <Fact>
    Public Sub AllowedIPRanges_SystemWideAndPerList()
        Dim id = AddPassword("IP " & Run)
        Dim fromAddress = Function(address As String) [Call]("GET", "/api/passwords/" & id, ListKey, header:="X-Forwarded-For", value:=address).Status
        Execute("update systemsettings set apiallowedipranges = $1", Encrypt("10.1.1.*"))
        Try
            Assert.Equal(HttpStatusCode.Forbidden, fromAddress("10.2.2.2"))
            Assert.Equal(HttpStatusCode.OK, fromAddress("10.1.1.5"))
            Execute("update passwordlists set apiallowedipranges = $1 where passwordlistid = $2", Encrypt("10.1.1.9"), api.ListID)
            Assert.Equal(HttpStatusCode.Forbidden, fromAddress("10.1.1.5"))
        Finally
            ' Both ranges are cleared even when an assert failed, so later tests are not refused.
            Execute("update systemsettings set apiallowedipranges = null")
            Execute("update passwordlists set apiallowedipranges = null where passwordlistid = $1", api.ListID)
        End Try
    End Sub

    <Fact>
    Public Sub AllowedIPRanges_ASearchOfAllListsLeavesOutARefusedList()
        ' Two passwords share a title: one in the seeded list, which has no range, and one in a
        ' list that admits only 10.1.1.9.
        AddPassword("Ranged " & Run)
        Dim other = NewList("Ranged list " & Run)
        [Call]("POST", "/api/passwords", SystemKey, "{""PasswordListID"":""" & other & """,""Title"":""Ranged " & Run & """,""Password"":""Tr1cky!Secret#77""}")
        Execute("update passwordlists set apiallowedipranges = $1 where passwordlistid = $2", Encrypt("10.1.1.9"), other)
        Dim r = [Call]("GET", "/api/searchpasswords?Title=Ranged " & Run, SystemKey, header:="X-Forwarded-For", value:="10.1.1.5")
        Assert.Equal(HttpStatusCode.OK, r.Status)
        Assert.Equal(1, Json(r.Body).GetArrayLength())
    End Sub

    <Fact>
    Public Sub MaintenanceModeAndHttps_RefuseCalls()
        ' Maintenance mode is set and cleared around one call, without a Restart, so each Finally
        ' must undo its switch before the next check.
        Execute("update systemsettings set maintenancemodeuserid = 'admin'")
        Try
            Assert.Equal(HttpStatusCode.Forbidden, [Call]("GET", "/api/passwordlists", SystemKey).Status)
        Finally
            Execute("update systemsettings set maintenancemodeuserid = null")
        End Try
        Execute("update systemsettings set forcessl = true")
        Try
            Dim r = [Call]("GET", "/api/passwordlists", SystemKey)
            Assert.Equal(HttpStatusCode.Forbidden, r.Status)
            ' The forced-HTTPS refusal is told apart from the maintenance-mode one by HTTPS
            ' appearing in its body.
            Assert.Contains("HTTPS", r.Body)
        Finally
            Execute("update systemsettings set forcessl = false")
        End Try
    End Sub

    <Fact>
    Public Sub ListPermissions_CanRefuseAdding()
        ' The third flag off refuses adding passwords with the list key; Finally restores the
        ' flags Seed wrote.
        api.ListSettings("True:True:False:True:False:False")
        Try
            Dim r = [Call]("POST", "/api/passwords", ListKey, "{""PasswordListID"":""" & api.ListID & """,""Title"":""Refused " & Run & """,""Password"":""x""}")
            Assert.Equal(HttpStatusCode.Forbidden, r.Status)
            ' The refused add must write no row.
            Assert.Equal(0L, CLng(Execute("select count(*) from passwords where title = $1", "Refused " & Run)))
        Finally
            api.ListSettings("True:True:True:True:False:False")
        End Try
    End Sub

    <Fact>
    Public Sub BadPasswords_APasswordHoldingAListedWordIsRefused()
        ' The listed word carries Run, so it cannot match words other runs left in the table.
        Dim word = "bad" & Run
        Dim add = Function(password As String) [Call]("POST", "/api/passwords", ListKey, "{""PasswordListID"":""" & api.ListID & """,""Title"":""Bad " & Run & """,""Password"":""" & password & """}").Status
        Execute("insert into badpasswords (badpassword) values ($1)", word)
        Execute("update passwordlists set preventbadpassworduse = true where passwordlistid = $1", api.ListID)
        Execute("update systemsettings set useregexmatchingbadpasswords = true, badpasswordstrengthindicator = 0")
        Try
            ' These settings are read at start, so the test restarts until adding the bare word is
            ' refused; a longer password that only contains the word must then be refused too.
            Restart(Function() add(word) = HttpStatusCode.Forbidden)
            Assert.Equal(HttpStatusCode.Forbidden, add("My" & word & "!7"))
        Finally
            Execute("update systemsettings set useregexmatchingbadpasswords = false, badpasswordstrengthindicator = 5")
            ' The readiness check adds the bare word while it is still listed and the list still
            ' prevents bad passwords, waiting until the restored settings let it through. Only
            ' then are the list flag and the word removed.
            Restart(Function() add(word) = HttpStatusCode.Created)
            Execute("update passwordlists set preventbadpassworduse = false where passwordlistid = $1", api.ListID)
            Execute("delete from badpasswords where badpassword = $1", word)
        End Try
    End Sub

End Class
