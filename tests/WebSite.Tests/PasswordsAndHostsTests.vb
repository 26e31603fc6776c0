''' <summary>Hosts (list, heartbeat, managed status, delete, edit), e-mail notification groups, remote-session credentials, key rotation.</summary>
<Collection("site")>
Public Class PasswordsAndHostsTests

    ''' <summary>A host of its own for one test (the name also made unique unless given); returns its HostID.</summary>
    Private Shared Function NewHost(Optional ByVal name As String = Nothing, Optional ByVal port As Integer = 22) As Integer
        If name Is Nothing Then name = "host-" & Guid.NewGuid().ToString("N").Substring(0, 8) Else Database.Scalar("DELETE FROM hosts WHERE hostname = '" & name & "'")
        ' The host is always Linux/Debian over SSH, with the port defaulting to 22. The new hostid
        ' returned by RETURNING is converted to Integer.
        Return CInt(Database.Scalar("INSERT INTO hosts (hostname, hosttype, operatingsystem, remoteconnectiontype, remoteconnectionportnumber) VALUES ('" & name & "', 'Linux', 'Debian', 'SSH', " & port & ") RETURNING hostid"))
    End Function

    ''' <summary>Opens the host list and searches it for one host name, so the host is the grid's first row.</summary>
    Private Shared Function SearchHosts(ByVal name As String) As Browser
        Dim browser As New Browser()
        browser.Get("/passwords/hosts/default.aspx")
        ' ShowAllHosts is posted as "True" together with the name, which the callers rely on to
        ' get the host as the first grid row.
        browser.PostBack("/passwords/hosts/default.aspx", "SearchButton", "HostName", name, "ShowAllHosts", "True")
        Return browser
    End Function

    <Fact>
    Public Sub TheHostListSearchesByName()
        Dim id As Integer = NewHost()
        ' NewHost returns only the id, so the generated name is read back for the page checks.
        Dim name As String = CStr(Database.Scalar("SELECT hostname FROM hosts WHERE hostid = " & id))
        Dim browser As New Browser()
        browser.Get("/passwords/hosts/default.aspx")
        ' These searches post HostName alone, without the ShowAllHosts field that SearchHosts
        ' adds.
        Assert.DoesNotContain(name, browser.PostBack("/passwords/hosts/default.aspx", "SearchButton", "HostName", "no-such-host"))
        Assert.Contains(name, browser.PostBack("/passwords/hosts/default.aspx", "SearchButton", "HostName", name))
    End Sub

    ''' <summary>A search by host type keeps to that type.</summary>
    <Fact>
    Public Sub TheHostListSearchesByHostType()
        Dim name As String = CStr(Database.Scalar("SELECT hostname FROM hosts WHERE hostid = " & NewHost()))
        ' The Windows host's name starts with the Linux host's name. Contains(name) would
        ' therefore pass on either row, and only the "-win" check tells them apart.
        Database.Scalar("INSERT INTO hosts (hostname, hosttype, operatingsystem) VALUES ('" & name & "-win', 'Windows', 'Windows Server')")
        Dim browser As New Browser()
        browser.Get("/passwords/hosts/default.aspx")
        ' HostTypes is posted as the hosttypeid looked up by name, not as the text "Linux".
        Dim page As String = browser.PostBack("/passwords/hosts/default.aspx", "SearchButton", "HostName", name, "HostTypes", CStr(Database.Scalar("SELECT hosttypeid FROM hosttypes WHERE hosttype = 'Linux'")))
        Assert.Contains(name, page)
        Assert.DoesNotContain(name & "-win", page)
        ' An operating system searched for, then gone from the list when the host type changes, is left out of the filter on sort.
        browser.PostBack("/passwords/hosts/default.aspx", "SearchButton", "HostName", name, "OperatingSystems", "Debian")
        ' The HostTypes list itself is the event target, which is how a change of selection is
        ' posted. Each later post resends only what the previous response's form holds.
        browser.PostBack("/passwords/hosts/default.aspx", "HostTypes", "HostTypes", CStr(Database.Scalar("SELECT hosttypeid FROM hosttypes WHERE hosttype = 'Windows'")))
        Assert.Contains(name, browser.PostBack("/passwords/hosts/default.aspx", "RadGrid1", "__EVENTARGUMENT", "Sort$HostName"))
    End Sub

    ''' <summary>
    ''' The two cases differ only in the port the host row points at and the audit activity
    ''' expected.
    ''' </summary>
    <Theory>
    <InlineData(True, "Host Heartbeat Succeeded")>
    <InlineData(False, "Host Heartbeat Failed")>
    Public Sub AHeartbeatRecordsWhetherTheHostAnswered(ByVal listening As Boolean, ByVal activity As String)
        ' This machine: the site's own port answers, port 1 does not.
        Dim id As Integer = NewHost("127.0.0.1", If(listening, Site.Port, 1))
        Dim browser As Browser = SearchHosts("127.0.0.1")
        ' The target is the row menu of the grid's first row (ctl00$ctl00). In these tests,
        ' argument 0 runs the heartbeat, 1 toggles managed status and 2 deletes.
        browser.PostBack("/passwords/hosts/default.aspx", "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "0")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' lastonline is set only when the host answered, so it is non-null exactly in the
        ' listening case.
        Assert.Equal(listening, Database.Scalar("SELECT lastonline FROM hosts WHERE hostid = " & id) IsNot DBNull.Value)
        ' Exactly one audit row with the expected activity must exist for this host, no more.
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM auditing WHERE hostid = " & id & " AND activity = '" & activity & "'"))
    End Sub

    <Fact>
    Public Sub TheRowMenuTogglesManagedStatusAndDeletesOnlyAHostNotInUse()
        Dim id As Integer = NewHost()
        Dim name As String = CStr(Database.Scalar("SELECT hostname FROM hosts WHERE hostid = " & id))
        Dim browser As Browser = SearchHosts(name)
        ' After argument 1, the new host's unmanaged flag reads true.
        browser.PostBack("/passwords/hosts/default.aspx", "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "1")
        Assert.True(CBool(Database.Scalar("SELECT unmanaged FROM hosts WHERE hostid = " & id)))

        ' A host a password refers to stays; once the password is gone the host can be deleted.
        Database.Scalar("INSERT INTO passwords (title, hostid) VALUES ('on " & name & "', " & id & ")")
        ' The search is run again so the menu's form comes from a current page.
        browser = SearchHosts(name)
        ' Deleting is refused while the password row references the host, and the refusal text
        ' comes back in the page.
        Assert.Contains("associated with one or more Password records", browser.PostBack("/passwords/hosts/default.aspx", "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "2"))
        Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM hosts WHERE hostid = " & id))
        Database.Scalar("DELETE FROM passwords WHERE hostid = " & id)
        ' This form is kept because it was loaded by a session that still had the permission; the
        ' permissionless session replays it below.
        Dim form As String = browser.Page

        ' Without the Host Permissions feature, a posted delete (from a page loaded with it) does nothing.
        Database.Scalar("INSERT INTO featurepermissions (feature, userid) VALUES ('Host Permissions', 'SECURITY\someone-else')")
        ' The Finally removes the feature row even if the assert fails, so later tests run without
        ' it.
        Try
            Dim without As New Browser()
            without.Get("/passwords/hosts/default.aspx")
            ' Page is replaced so the post carries the permitted session's hidden fields, while
            ' the cookies stay with the new session.
            without.Page = form
            without.PostBack("/passwords/hosts/default.aspx", "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "2")
            Assert.Equal(1L, Database.Scalar("SELECT COUNT(*) FROM hosts WHERE hostid = " & id))
        Finally
            ' Every row for the feature is removed, not just the one inserted.
            Database.Scalar("DELETE FROM featurepermissions WHERE feature = 'Host Permissions'")
        End Try

        ' The original session, which had the permission and whose password reference is now gone,
        ' deletes the host.
        browser.PostBack("/passwords/hosts/default.aspx", "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "2")
        Assert.Equal(0L, Database.Scalar("SELECT COUNT(*) FROM hosts WHERE hostid = " & id))
    End Sub

    <Fact>
    Public Sub EditingAHostSavesItAndAnOracleServerNeedsItsServiceName()
        Dim id As Integer = NewHost()
        Dim browser As New Browser()
        Dim url As String = "/passwords/hosts/edit.aspx?HostID=" & id
        browser.Get("/passwords/hosts/default.aspx") ' where the user's host permissions are looked up
        Assert.Contains("value=""" & CStr(Database.Scalar("SELECT hostname FROM hosts WHERE hostid = " & id)) & """", browser.Get(url))

        ' Choosing Oracle with an empty SQLInstanceName fails validation. The page is rendered
        ' again with status 200 and the name is left unsaved.
        browser.PostBack(url, "SaveButton", "HostName", "renamed-" & id, "DatabaseServerType$2", "Oracle", "SQLInstanceName", "")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains("Service Name and Port Number for Oracle", browser.Page)
        Assert.NotEqual("renamed-" & id, CStr(Database.Scalar("SELECT hostname FROM hosts WHERE hostid = " & id)))

        ' With a service name and port supplied, the save succeeds and answers with a redirect.
        browser.PostBack(url, "SaveButton", "HostName", "renamed-" & id, "DatabaseServerType$2", "Oracle", "SQLInstanceName", "ORCL", "DatabasePortNumber", "1521", "Tag", "db")
        Assert.Equal(HttpStatusCode.Redirect, browser.Status)
        ' The columns are joined with '|', and the boolean reads as "true" in text. For id 42 the
        ' expected row is "renamed-42|true|ORCL|1521|db".
        Assert.Equal("renamed-" & id & "|true|ORCL|1521|db", CStr(Database.Scalar("SELECT hostname || '|' || oracleserver || '|' || sqlinstancename || '|' || databaseportnumber || '|' || tag FROM hosts WHERE hostid = " & id)))
    End Sub

    <Fact>
    Public Sub AGroupsNotificationsAreToggledOneOrAllAtOnce()
        ' The group is named "Ops " plus 6 hex digits, so each run gets its own group id.
        Dim group As Integer = CInt(Database.Scalar("INSERT INTO emailnotificationgroups (notificationgroup) VALUES ('Ops " & Guid.NewGuid().ToString("N").Substring(0, 6) & "') RETURNING emailnotificationgroupid"))
        Dim url As String = "/admin/emailtemplates/viewnotifications.aspx?EmailNotificationGroupID=" & group
        ' The lambda runs its query again on every call, giving the current number of blocked
        ' rows.
        Dim blocked As Func(Of Long) = Function() CLng(Database.Scalar("SELECT COUNT(*) FROM blockedemailnotificationgroups WHERE emailnotificationgroupid = " & group))
        Dim browser As New Browser()
        ' The page is opened directly, with no handshake page first.
        Assert.Contains("Ops ", browser.Get(url))

        ' Argument 0 on the first row's menu blocks that row's notification.
        browser.PostBack(url, "RadGrid1$ctl00$ctl00$RadMenu1", "__EVENTARGUMENT", "0")
        Assert.Equal(1L, blocked())
        ' The blocked category must equal the alphabetically first category in emailtemplates,
        ' which ties the grid's first row to that ordering.
        Assert.Equal(CStr(Database.Scalar("SELECT category FROM emailtemplates ORDER BY category LIMIT 1")), CStr(Database.Scalar("SELECT category FROM blockedemailnotificationgroups WHERE emailnotificationgroupid = " & group)))
        browser.PostBack(url, "DisableAllNotificationsButton")
        ' Disabling all leaves one blocked row for each emailtemplates row.
        Assert.Equal(CLng(Database.Scalar("SELECT COUNT(*) FROM emailtemplates")), blocked())
        browser.PostBack(url, "EnableAllNotificationsButton")
        ' Enabling all removes every blocked row for the group.
        Assert.Equal(0L, blocked())
    End Sub

    <Fact>
    Public Sub NotificationGroupsNeedTheEmailTemplatesRole()
        ' The role is removed from the admin, and the Finally puts it back whatever the outcome.
        Database.Scalar("UPDATE securityadmins SET role_emailtemplates = false WHERE userid = 'SECURITY\admin'")
        Try
            Dim browser As New Browser()
            browser.Get("/admin/emailtemplates/viewnotifications.aspx?EmailNotificationGroupID=1")
            ' Without the role the page only redirects; it never renders.
            Assert.Equal(HttpStatusCode.Redirect, browser.Status)
            Assert.Equal("/error/nonsecurityadmin.aspx", browser.Location)
        Finally
            Database.Scalar("UPDATE securityadmins SET role_emailtemplates = true WHERE userid = 'SECURITY\admin'")
        End Try
    End Sub

    ''' <summary>A session without the role that posts the page's form back (as loaded by one with it) changes nothing.</summary>
    <Fact>
    Public Sub NotificationGroupPostbacksNeedTheEmailTemplatesRole()
        Dim group As Integer = CInt(Database.Scalar("INSERT INTO emailnotificationgroups (notificationgroup) VALUES ('Ops " & Guid.NewGuid().ToString("N").Substring(0, 6) & "') RETURNING emailnotificationgroupid"))
        Dim url As String = "/admin/emailtemplates/viewnotifications.aspx?EmailNotificationGroupID=" & group
        ' The form is captured while the admin still holds the role.
        Dim form As String = New Browser().Get(url)
        Database.Scalar("UPDATE securityadmins SET role_emailtemplates = false WHERE userid = 'SECURITY\admin'")
        Try
            Dim browser As New Browser()
            ' This new session is set up after the role was removed.
            browser.Get(url)
            ' The session without the role posts the form captured while the role was held.
            browser.Page = form
            browser.PostBack(url, "DisableAllNotificationsButton")
            Assert.Equal("/error/nonsecurityadmin.aspx", browser.Location)
            ' Nothing is blocked for the group, so the post had no effect.
            Assert.Equal(0L, CLng(Database.Scalar("SELECT COUNT(*) FROM blockedemailnotificationgroups WHERE emailnotificationgroupid = " & group)))
        Finally
            Database.Scalar("UPDATE securityadmins SET role_emailtemplates = true WHERE userid = 'SECURITY\admin'")
        End Try
    End Sub

    <Fact>
    Public Sub EditingARemoteSessionCredentialWithoutOneChosenFindsNoRecord()
        Dim browser As New Browser()
        ' No credential is named in the query string.
        browser.Get("/remotesessionlauncher/editcredential.aspx")
        Assert.Equal(HttpStatusCode.Redirect, browser.Status)
        Assert.Equal("/error/recordnotfound.aspx", browser.Location)
    End Sub

    <Fact>
    Public Sub QueryingHostsOnTheRemoteSessionCredentialPageListsThem()
        Dim name As String = "cred-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' NewHost deletes any earlier host with this name first and gives the new one SSH,
        ' matching the connection type queried below.
        NewHost(name)
        Dim browser As New Browser()
        browser.Get("/remotesessionlauncher/editcredential.aspx")
        browser.PostBack("/remotesessionlauncher/editcredential.aspx", "QueryButton", "HostName", name, "RemoteConnectionType", "SSH")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' The name sits after the first result's HostImage_0 tag and any whitespace. It holds only
        ' "cred-" and hex digits, so it is safe to place unescaped in the pattern.
        Assert.Matches("HostImage_0[^>]*>\s*" & name, browser.Page)
    End Sub

    <Fact>
    Public Sub TheKeyRotationPageOpens()
        Dim browser As New Browser()
        browser.Get("/admin/encryptionkeys/keyrotation2.aspx")
        ' Only the status code is checked.
        Assert.Equal(HttpStatusCode.OK, browser.Status)
    End Sub

End Class
