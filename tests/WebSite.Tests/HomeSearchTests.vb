''' <summary>~/passwords/shared/default.aspx: searching passwords, revealing a value, and the favourite/recent docks' row menus.</summary>
<Collection("site")>
Public Class HomeSearchTests

    ''' <summary>
    ''' Every postback in this class, including the ones ClickRowMenu makes, targets this same page.
    ''' </summary>
    Private Const Url As String = "/passwords/shared/default.aspx"

    ''' <summary>A list of its own (default strength policy, administrator access) holding one password enabled for resets; opens the home page with every dock shown, on a page long enough for every test's rows.</summary>
    Private Shared Function Seed(ByRef title As String, ByRef listId As Integer) As Integer
        ' Eight hex characters of a new GUID make each title unique, so patterns built from it
        ' match only this call's rows even though all tests share one database and one user. The
        ' list is named "L" + title and the username is "u" + title, and later assertions rebuild
        ' both.
        title = "Home-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The tree path '\L{title}' becomes part of the remote-session audit description that
        ' AFoundHost… matches as "\L{title} -> u{title}". RETURNING hands the new id back through
        ' the ByRef listId.
        listId = CInt(Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid, passwordgeneratorid) VALUES ('L{title}', '\L{title}', 1, 0) RETURNING passwordlistid"))
        ' Gives SECURITY\admin, the account whose dock settings the next statement rewrites,
        ' permissions 'A' on the new list.
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\admin', 'A')")
        ' Shows all six docks in zones 1 to 6 and raises homepage_records to 500, so rows left by
        ' earlier tests do not push this call's row out of a dock. This is an UPDATE on the shared
        ' user row, so every test after it sees the same settings.
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone1:Search Passwords:True;Zone2:Search Hosts:True;Zone3:Favorite Passwords:True;Zone4:Recent Hosts:True;Zone5:Recent Passwords:True;Zone6:Favorite Password Lists:True', homepage_records = 500 WHERE userid = 'SECURITY\admin'")
        ' Returns the new password's id; callers that only need the title and list id ignore it.
        Return CInt(Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid, passwordresetenabled) VALUES ('{title}', 'u{title}', {listId}, true) RETURNING passwordid"))
    End Function

    <Fact>
    Public Sub SearchingShowsTheMatchingPasswordWithItsStrength()
        ' Seed fills both variables through its ByRef parameters.
        Dim title As String = Nothing, listId As Integer
        Seed(title, listId)
        Dim browser As New Browser()
        browser.Get(Url)
        ' Clicking an image button is posted as its name with .x and .y coordinates, so the event
        ' target stays empty and the search term travels in the combo box field.
        browser.PostBack(Url, "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' [\s\S]* spans line breaks, so the title may appear anywhere after the search results'
        ' menu.
        Assert.Matches("SearchPasswordsRadMenu[\s\S]*" & title, browser.Page)
        ' Erasing the search clears the term and hides the erase button.
        browser.PostBack(Url, "", "SearchPasswordsDock$EraseButton.x", "1", "SearchPasswordsDock$EraseButton.y", "1")
        Assert.Contains("top.HideEraseButton();", browser.Page)
        ' The title no longer appears as a value attribute, so the combo box's text is gone.
        Assert.DoesNotContain("value=""" & title & """", browser.Page)
    End Sub

    <Fact>
    Public Sub ThePageStateRoundTripsCompressedThroughThePageAdapter()
        ' 083's page adapter (App_Browsers) keeps a browser's page state compressed in __VIEWSTATE, shorter than that of a
        ' request no browser definition matches (no User-Agent); a search postback reads it back: the title set on the first load.
        Dim title As String = Nothing, listId As Integer
        Seed(title, listId)
        ' Returns the length of the __VIEWSTATE value, or 0 when the field is absent. If both
        ' pages lacked it, 0 < 0 would fail the comparison below.
        Dim state = Function(page As String) Regex.Match(page, "id=""__VIEWSTATE"" value=""([^""]*)""").Groups(1).Value.Length
        Dim titleLabel = Function(page As String) Regex.Match(page, "<span id=""TitleLabel""[^>]*>([^<]+)<").Groups(1).Value
        Dim browser As New Browser()
        Dim first As String = browser.Get(Url)
        ' Here userAgent:=Nothing means the request sends no User-Agent, and its view state must
        ' come out longer than the browser's compressed one.
        Assert.True(state(first) < state(New Browser(userAgent:=Nothing).Get(Url)))
        browser.PostBack(Url, "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
        Assert.Matches("SearchPasswordsRadMenu[\s\S]*" & title, browser.Page)
        Assert.NotEqual("", titleLabel(first))
        ' The label after the postback equals the first load's label, so the state read back on
        ' the postback still held the title.
        Assert.Equal(titleLabel(first), titleLabel(browser.Page))
    End Sub

    <Fact>
    Public Sub RevealingAValueIsAuditedAndMailedToTheSubscribers()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Dim browser As New Browser()
        browser.Get(Url)
        ' GetValueButton is the event target. hiddenPasswordField carries ¿-separated fields in
        ' this order: "Password", title, an empty field, id, list name, list id, and "u".
        browser.PostBack(Url, "GetValueButton", "hiddenPasswordField", $"Password¿{title}¿¿{id}¿L{title}¿{listId}¿u", "PasswordID", id.ToString())
        Assert.Contains("showHidePassword('False');", browser.Page)
        ' The id is brand new, so exactly one 'Password Viewed' row means this single reveal was
        ' audited once.
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = 'Password Viewed' AND passwordid = {id}"))
        ' Scalar reads the first row's address, which must be the admin account's mail address.
        Assert.Equal("admin@security.test", CStr(Database.Scalar($"SELECT toemailaddress FROM queuedemail WHERE category = 'Password Viewed' AND passwordid = {id}")))
    End Sub

    ''' <summary>Clicks the item of a dock's row menu on the row of the title (the menu rendered just before it), and asserts it is there.</summary>
    Private Shared Sub ClickRowMenu(ByVal browser As Browser, ByVal dock As String, ByVal item As String, ByVal title As String)
        ' Group 1 captures the id of the menu control ending in dock + "RadMenu", and group 2 its
        ' event argument. The item's text is HTML-encoded first, so "Unlink & Delete Password" is
        ' matched as "Unlink &amp; Delete Password". The lazy run up to the title may not cross
        ' "RadMenu_" followed by a digit, which keeps the item and the title inside one menu's
        ' markup.
        Dim menu = Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*" & dock & "RadMenu)&#39;,&#39;([^&]*)&#39;\)"" class=""rmLink""><img[^>]*/><span class=""rmText"">" & WebUtility.HtmlEncode(item) & "<(?:(?!RadMenu_\d)[\s\S])*?" & title).Groups
        ' The item's name is the failure message, which tells the Theory cases apart.
        Assert.True(menu(1).Success, item)
        ' The menu control is the event target and the captured argument names the item clicked.
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
    End Sub

    <Theory>
    <InlineData("FavoritePasswords", "Toggle Favorite Status", "SELECT COUNT(*) = 0 FROM favoritepasswords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Expire Password Now", "SELECT expirydate IS NOT NULL FROM passwords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Delete", "SELECT deleted FROM passwords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Check-In Password", "SELECT checkinat IS NULL AND checkoutuserid IS NULL FROM passwords WHERE passwordid = {0}")>
    <InlineData("FavoritePasswords", "Unlink Password", "SELECT linkid = 0 AND NOT deleted FROM passwords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Unlink & Delete Password", "SELECT linkid = 0 AND deleted FROM passwords WHERE passwordid = {0}")>
    Public Sub TheDocksRowMenusActOnTheirRow(ByVal dock As String, ByVal item As String, ByVal check As String)
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        ' Checked out by the user and linked, so Check-In shows and the unlink items act.
        Database.Scalar($"UPDATE passwords SET linkid = {id}, requirescheckout = true, checkinat = now() + interval '1 hour', checkoutuserid = 'SECURITY\admin' WHERE passwordid = {id}")
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        ' A 'Password Viewed' audit row by the admin is what lets the password appear in the
        ' RecentPasswords cases.
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {id}, {listId}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        ClickRowMenu(browser, dock, item, title)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' check is a SQL template whose {0} takes the id. For example "Delete" runs SELECT deleted
        ' … and must return the Boolean True, because Assert.Equal compares it with True as an
        ' Object.
        Assert.Equal(True, Database.Scalar(String.Format(check, id)))
    End Sub

    <Theory>
    <InlineData("FavoritePasswords", "Copy or Move to Different Password List", "top.openMyRadWindow('/passwords/shared/copymove.aspx?NavFrom=PasswordsHome', 580, 650);")>
    <InlineData("RecentPasswords", "Send Self Destruct Message", "top.openMyRadWindow('/selfdestructcreate/createmessage.aspx?For=PasswordRecord', 815, 500);")>
    <InlineData("RecentPasswords", "View Individual Password Permissions", "viewpasswordpermissions.aspx?NavFrom=PasswordsHome")>
    <InlineData("FavoritePasswords", "View Password Reset Dependencies", "viewdependencies.aspx?NavFrom=PasswordsHome")>
    Public Sub TheDocksPopUpAndRedirectItemsOpenTheirPage(ByVal dock As String, ByVal item As String, ByVal target As String)
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {id}, {listId}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        ClickRowMenu(browser, dock, item, title)
        ' A pop-up item writes script into the page and a redirect item sets Location, so
        ' searching their concatenation covers both kinds.
        Assert.Contains(target, browser.Page & browser.Location)
    End Sub

    <Fact>
    Public Sub TheLinkedPasswordsOpenForTheRowChosen()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        ' Both statements go in one Scalar call: the password links to itself and becomes a
        ' favourite.
        Database.Scalar($"UPDATE passwords SET linkid = {id} WHERE passwordid = {id}; INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        ClickRowMenu(browser, "FavoritePasswords", "View Linked Passwords", title)
        Assert.Contains("/passwords/shared/viewlinkedpasswords.aspx", browser.Page)
        ' A later GET of that page by the same Browser still lists the title, so the row picked in
        ' the menu carried over to it.
        Assert.Contains(title, browser.Get("/passwords/shared/viewlinkedpasswords.aspx"))
        Assert.Equal(HttpStatusCode.OK, browser.Status)
    End Sub

    <Theory>
    <InlineData("FavoritePasswordsGrid", "OpenAddEditPasswordWindow('/passwords/shared/editpassword.aspx?NavFrom=PasswordsHome');")>
    <InlineData("RecentPasswordsGrid", "OpenAddEditPasswordWindow('/passwords/shared/editpassword.aspx?NavFrom=PasswordsHome');")>
    <InlineData("FavoritePasswordListsGrid", "/passwords/auth/auth_passwordlist.aspx?RefreshTree=True&NavFrom=")>
    Public Sub TheGridsTitleLinksOpenTheRecordOrList(ByVal grid As String, ByVal target As String)
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin'); INSERT INTO favoritepasswordlists (passwordlistid, userid) VALUES ({listId}, 'SECURITY\admin')")
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {id}, {listId}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        ' "L?" lets the FavoritePasswordListsGrid case match the list name ("L" + title), while
        ' the password grids show the bare title. Group 1 is the LinkButton1 id inside the named
        ' grid.
        Dim link = Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*" & grid & "[^&]*LinkButton1)&#39;,&#39;&#39;\)"">L?" & title & "<").Groups(1)
        Assert.True(link.Success, grid)
        ' Posts the link with only its id as event target, since its __doPostBack argument is
        ' empty.
        browser.PostBack(Url, link.Value)
        Assert.Contains(target, browser.Page & browser.Location)
    End Sub

    <Fact>
    Public Sub AUrlWithAnApostropheOpensWholeFromEachGridsLink()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        ' The address holds both an apostrophe and a percent escape, which the grid's javascript:
        ' link must keep intact.
        Dim address As String = $"https://intranet.test/{title}/O'Brien%20notes"
        ' The apostrophe is doubled to fit inside the SQL literal.
        Database.Scalar($"UPDATE passwords SET url = '{address.Replace("'", "''")}' WHERE passwordid = {id}; INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {id}, {listId}, 'SECURITY\admin')")
        ' The user's column settings show the URL column in each grid.
        Database.Scalar("INSERT INTO homepagecolumns (userid, gridtype) VALUES ('SECURITY\admin', 'S')")
        Try
            Dim browser As New Browser()
            browser.Get(Url)
            browser.PostBack(Url, "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
            ' The browser reads the link's attribute, then percent-decodes the javascript: URL, then runs it.
            Dim links = Regex.Matches(browser.Page, $"href=""(javascript: MM_openBrWindow\([^""]*{title}[^""]*)""")
            ' Each of three links carrying the title must pass the decoding checks below.
            Assert.Equal(3, links.Count)
            For Each link As Match In links
                ' The decoding runs in the browser's order: HTML-decode the attribute, then
                ' percent-decode, then take the single-quoted argument with backslash escapes
                ' allowed. For "%20" to survive into the address, the page must emit it as
                ' "%2520", which percent-decodes back to "%20".
                Dim argument = Regex.Match(Uri.UnescapeDataString(WebUtility.HtmlDecode(link.Groups(1).Value)), "^javascript: MM_openBrWindow\('((?:[^'\\]|\\.)*)'\);$").Groups(1)
                Assert.True(argument.Success, link.Value)
                ' Regex.Unescape turns \' back into ', so "O\'Brien" compares equal to "O'Brien".
                Assert.Equal(address, Regex.Unescape(argument.Value))
            Next
        Finally
            Database.Scalar("DELETE FROM homepagecolumns WHERE userid = 'SECURITY\admin'")
        End Try
    End Sub

    <Fact>
    Public Sub APasswordInAListWithoutATreePathIsFound()
        Dim title As String = Nothing, listId As Integer
        Seed(title, listId)
        ' With a NULL tree path the search must still find the password.
        Database.Scalar($"UPDATE passwordlists SET treepath = NULL WHERE passwordlistid = {listId}")
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Matches("SearchPasswordsRadMenu[\s\S]*" & title, browser.Page)
    End Sub

    <Fact>
    public Sub AFavoriteListIsShownAndItsMenuRemovesIt()
        Dim title As String = Nothing, listId As Integer
        Seed(title, listId)
        Database.Scalar($"INSERT INTO favoritepasswordlists (passwordlistid, userid) VALUES ({listId}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        ' No item text is matched here. The pattern takes the first menu link that is followed,
        ' inside the same menu, by ">L{title}<".
        Dim menu = Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*FavoritePasswordListsRadMenu)&#39;,&#39;([^&]*)&#39;\)""(?:(?!RadMenu_\d)[\s\S])*?>L" & title & "<").Groups
        Assert.True(menu(1).Success)
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        Assert.Equal(0L, Database.Scalar($"SELECT COUNT(*) FROM favoritepasswordlists WHERE passwordlistid = {listId}"))
        ' After removal the list name no longer renders on the returned page.
        Assert.DoesNotContain(">L" & title & "<", browser.Page)
    End Sub

    <Fact>
    Public Sub AFoundHostIsLaunchedWithItsCredentialAuditedAndThenListedAsRecent()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Dim host As String = title.ToLower() & ".test"
        ' No credential exists for the host yet, which the first two launches rely on.
        Dim hostId = Database.Scalar($"INSERT INTO hosts (hostname, hosttype, operatingsystem, remoteconnectiontype, remoteconnectionportnumber) VALUES ('{host}', 'Windows', 'Windows Server', 'RDP', 3389) RETURNING hostid")
        Dim browser As New Browser()
        browser.Get(Url)
        ' The search text box is both the event target and the posted field.
        browser.PostBack(Url, "SearchHostsDock$SearchHostsTextbox", "SearchHostsDock$SearchHostsTextbox", host)
        ' Without a credential the launch asks for one; the row menu's item does the same.
        Dim page As String = browser.Page
        ' ctl00$ctl00 names the first row's link, which holds the only host matching the unique
        ' name.
        browser.PostBack(Url, "SearchHostsDock$SearchHostsGrid$ctl00$ctl00$LinkButton1")
        Assert.Contains($"OpenManualRemoteSession('HostID={hostId}&HostName={host}&RemoteConnectionType=RDP", browser.Page)
        browser.Page = page
        Dim menu = Regex.Match(page, "__doPostBack\(&#39;([^&]*SearchHostsRadMenu)&#39;,&#39;([^&]*)&#39;\)""[^>]*><img[^>]*/><span class=""rmText"">Manual Credentials").Groups
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        ' The menu's Manual Credentials item leads to the same manual session, with
        ' ManualLaunch=True put in front.
        Assert.Contains($"OpenManualRemoteSession('ManualLaunch=True&HostID={hostId}&", browser.Page)
        ' One credential bound to the seeded password, so the next launch uses it instead of
        ' asking.
        Database.Scalar($"INSERT INTO remotesessioncredentials (description, hostname, hosttype, operatingsystem, remoteconnectiontype, remoteconnectionportnumber, passwordid) VALUES ('c', '{host}', '', '', 'RDP', 3389, {id})")
        browser.Page = page
        browser.PostBack(Url, "SearchHostsDock$SearchHostsGrid$ctl00$ctl00$LinkButton1")
        ' In a PostgreSQL LIKE pattern, backslash escapes itself, so '\\L' matches one literal
        ' backslash. The row must therefore contain "\L{title} -> u{title}", the list's tree path
        ' and the username.
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = 'Remote Session Connection' AND hostid = {hostId} AND description LIKE '%\\L{title} -> u{title}%'"))
        ' After the launch the host is listed in RecentHostsGrid.
        Assert.Matches("RecentHostsGrid[\s\S]*" & host, browser.Page)
    End Sub

    <Fact>
    Public Sub AHostsConnectionParametersReachTheLaunchScriptsWhole()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Dim host As String = title.ToLower() & ".test"
        ' Single quotes and %h:%p would break a quoted script argument or a percent-decoding step
        ' if not carried through whole.
        Dim parameters As String = "-o ProxyCommand='ssh -W %h:%p bastion'"
        Dim hostId = Database.Scalar($"INSERT INTO hosts (hostname, hosttype, operatingsystem, remoteconnectiontype, remoteconnectionportnumber, remoteconnectionparameters) VALUES ('{host}', 'Linux', 'Debian', 'SSH', 22, '{parameters.Replace("'", "''")}') RETURNING hostid")
        ' Takes the single-quoted first argument of the named script call, allowing backslash
        ' escapes, and Regex.Unescape undoes them, so "\'ssh" reads back as "'ssh".
        Dim argument = Function(text As String, name As String) Regex.Unescape(Regex.Match(text, name & "\('((?:[^'\\]|\\.)*)'\);").Groups(1).Value)
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "SearchHostsDock$SearchHostsTextbox", "SearchHostsDock$SearchHostsTextbox", host)
        Dim page As String = browser.Page
        ' The expected argument carries the parameters raw, neither percent- nor quote-encoded.
        Dim launch As String = $"HostID={hostId}&HostName={host}&RemoteConnectionType=SSH&RemoteConnectionPortNumber=22&RemoteConnectionParameters={parameters}"
        browser.PostBack(Url, "SearchHostsDock$SearchHostsGrid$ctl00$ctl00$LinkButton1")
        Assert.Equal(launch, argument(browser.Page, "OpenManualRemoteSession"))
        browser.Page = page
        Dim menu = Regex.Match(page, "__doPostBack\(&#39;([^&]*SearchHostsRadMenu)&#39;,&#39;([^&]*)&#39;\)""[^>]*><img[^>]*/><span class=""rmText"">Manual Credentials").Groups
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        Assert.Equal("ManualLaunch=True&" & launch, argument(browser.Page, "OpenManualRemoteSession"))
        ' With two credentials for the host, the launch asks which.
        Database.Scalar($"INSERT INTO remotesessioncredentials (description, hostname, hosttype, operatingsystem, remoteconnectiontype, remoteconnectionportnumber, passwordid) VALUES ('a', '{host}', '', '', 'SSH', 22, {id}), ('b', '{host}', '', '', 'SSH', 22, {id})")
        browser.Page = page
        browser.PostBack(Url, "SearchHostsDock$SearchHostsGrid$ctl00$ctl00$LinkButton1")
        ' The multiple-credentials call inserts HostType and OperatingSystem before
        ' RemoteConnectionType, but otherwise matches the single launch.
        Assert.Equal(launch.Replace("&RemoteConnectionType", "&HostType=Linux&OperatingSystem=Debian&RemoteConnectionType"), argument(browser.Page, "OpenRemoteSessionMultipleCredentials"))
    End Sub

End Class
