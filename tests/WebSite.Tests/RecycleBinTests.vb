''' <summary>071's recycle bin (~/passwords/shared/recyclebin.aspx), its compiled page.</summary>
<Collection("site")>
Public Class RecycleBinTests

    <Fact>
    Public Sub TheBinListsTheListsDeletedPasswordsAndItsRowMenuRestoresOne()
        Dim title As String = "Bin-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The list's treepath is a backslash followed by its name, and RETURNING hands back
        ' listId.
        Dim listId = Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid, passwordgeneratorid) VALUES ('L{title}', '\L{title}', 1, 0) RETURNING passwordlistid")
        ' One command grants the admin 'A' on the list and adds a live password to it, returning
        ' that password's id.
        Dim liveId = Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\admin', 'A'); INSERT INTO passwords (title, passwordlistid) VALUES ('Live{title}', {listId}) RETURNING passwordid")
        ' The deleted password's fields hold a doubled SQL quote (it's) with %20, and a query with
        ' &. Both are checked in the bin's links below.
        Dim deletedId = Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid, deleted, genericfield4, genericfield9) VALUES ('{title}', 'u{title}', {listId}, true, 'http://host/it''s%20here', 'http://host/?a=1&b=2') RETURNING passwordid")
        ' A viewing audit for the live password fills Recent Passwords, which the dock settings
        ' switch on with a 500-record limit.
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {liveId}, {listId}, 'SECURITY\admin'); UPDATE useraccounts SET docksettings = 'Zone1:Search Passwords:True;Zone2:Search Hosts:True;Zone3:Favorite Passwords:True;Zone4:Recent Hosts:True;Zone5:Recent Passwords:True;Zone6:Favorite Password Lists:True', homepage_records = 500 WHERE userid = 'SECURITY\admin'")
        ' Opening the live password from the home page's recent passwords makes its list the session's.
        Dim browser As New Browser()
        browser.Get("/passwords/shared/default.aspx")
        ' The regex pulls the postback target of the LinkButton1 in RecentPasswordsGrid whose link
        ' text is the live title. The page HTML-encodes the quotes as &#39;.
        browser.PostBack("/passwords/shared/default.aspx", Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*RecentPasswordsGrid[^&]*LinkButton1)&#39;,&#39;&#39;\)"">Live" & title & "<").Groups(1).Value)
        Dim page As String = browser.Get("/passwords/shared/recyclebin.aspx")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains("Recycle Bin - L" & title, page)
        Assert.Contains("u" & title, page)
        ' Only deleted passwords appear, so the live one is absent.
        Assert.DoesNotContain("Live" & title, page)
        ' A field's address goes into the links' script string as it stands, and into the tooltip as its text.
        Assert.Equal(2, Regex.Matches(page, Regex.Escape("MM_openBrWindow('http://host/it\u0027s%2520here');")).Count)
        ' In the tooltip, only & is encoded, as &amp;.
        Assert.Contains("title=""http://host/?a=1&amp;b=2""", page)
        ' The regex captures the menu's postback target and argument for the Restore item.
        Dim restore = Regex.Match(page, "__doPostBack\(&#39;([^&]*RadMenu1)&#39;,&#39;([^&]*)&#39;\)"" class=""rmLink""><img[^>]*/><span class=""rmText"">Restore<").Groups
        browser.PostBack("/passwords/shared/recyclebin.aspx", restore(1).Value, "__EVENTARGUMENT", restore(2).Value)
        ' The row's deleted flag is now false.
        Assert.Equal(False, Database.Scalar($"SELECT deleted FROM passwords WHERE passwordid = {deletedId}"))
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = 'Password Restored' AND passwordid = {deletedId}"))
        ' The refreshed bin no longer lists the restored password.
        Assert.DoesNotContain("u" & title, browser.Page)
    End Sub

End Class
