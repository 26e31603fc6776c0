''' <summary>~/passwords/shared/default.aspx: searching passwords, revealing a value, and the favourite/recent docks' row menus.</summary>
<Collection("site")>
Public Class HomeSearchTests

    Private Const Url As String = "/passwords/shared/default.aspx"

    ''' <summary>A list of its own (default strength policy, administrator access) holding one password enabled for resets; opens the home page with every dock shown.</summary>
    Private Shared Function Seed(ByRef title As String, ByRef listId As Integer) As Integer
        title = "Home-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        listId = CInt(Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid) VALUES ('L{title}', '\L{title}', 1) RETURNING passwordlistid"))
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\admin', 'A')")
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone1:Search Passwords:True;Zone2:Search Hosts:True;Zone3:Favorite Passwords:True;Zone4:Recent Hosts:True;Zone5:Recent Passwords:True;Zone6:Favorite Password Lists:True' WHERE userid = 'SECURITY\admin'")
        Return CInt(Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid, passwordresetenabled) VALUES ('{title}', 'u{title}', {listId}, true) RETURNING passwordid"))
    End Function

    <Fact>
    Public Sub SearchingShowsTheMatchingPasswordWithItsStrength()
        Dim title As String = Nothing, listId As Integer
        Seed(title, listId)
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "", "SearchPasswordsDock$RadComboBox1", title, "SearchPasswordsDock$SearchButton.x", "1", "SearchPasswordsDock$SearchButton.y", "1")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Matches("SearchPasswordsRadMenu[\s\S]*" & title, browser.Page)
    End Sub

    <Fact>
    Public Sub RevealingAValueIsAuditedAndMailedToTheSubscribers()
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Dim browser As New Browser()
        browser.Get(Url)
        browser.PostBack(Url, "GetValueButton", "hiddenPasswordField", $"Password¿{title}¿¿{id}¿L{title}¿{listId}¿u", "PasswordID", id.ToString())
        Assert.Contains("showHidePassword('False');", browser.Page)
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = 'Password Viewed' AND passwordid = {id}"))
        Assert.Equal("admin@security.test", CStr(Database.Scalar($"SELECT toemailaddress FROM queuedemail WHERE category = 'Password Viewed' AND passwordid = {id}")))
    End Sub

    <Theory>
    <InlineData("FavoritePasswords", "Toggle Favorite Status", "SELECT COUNT(*) = 0 FROM favoritepasswords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Expire Password Now", "SELECT expirydate IS NOT NULL FROM passwords WHERE passwordid = {0}")>
    <InlineData("RecentPasswords", "Delete", "SELECT deleted FROM passwords WHERE passwordid = {0}")>
    Public Sub TheDocksRowMenusActOnTheirRow(ByVal dock As String, ByVal item As String, ByVal check As String)
        Dim title As String = Nothing, listId As Integer
        Dim id As Integer = Seed(title, listId)
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\admin')")
        Database.Scalar($"INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid, userid) VALUES ('Password Viewed', now(), {id}, {listId}, 'SECURITY\admin')")
        Dim browser As New Browser()
        browser.Get(Url)
        Dim menu = Regex.Match(browser.Page, "__doPostBack\(&#39;([^&]*" & dock & "RadMenu)&#39;,&#39;([^&]*)&#39;\)"" class=""rmLink""><img[^>]*/><span class=""rmText"">" & item & "<(?:(?!RadMenu_\d)[\s\S])*?" & title).Groups
        Assert.True(menu(1).Success, item)
        browser.PostBack(Url, menu(1).Value, "__EVENTARGUMENT", menu(2).Value)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Equal(True, Database.Scalar(String.Format(check, id)))
    End Sub

End Class
