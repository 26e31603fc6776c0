/*
 * Drives the edit-password page over HTTP through a cookie-keeping Browser and seeds or checks
 * rows directly with Database.Scalar. Most tests make a list and password of their own with
 * NewPassword, add it to the admin's favourites, then reach the edit page through OpenFromHome.
 * OpenFromHome clicks the record's link on the home page before fetching the edit page, and the
 * tests assert the page then shows that record. PostBack resends the fields of the page fetched
 * just before it, so every post depends on the previous request. The tests share one running site,
 * so rows they add carry random names from NewId.
 */
using System.Net;
using System.Net.NetworkInformation;
using System.Text.RegularExpressions;
using Xunit;

namespace EditPassword.Tests;

/// <summary>Edit password (032_ASP): opening a password from the home page, generating, saving, the copy audit, the Active Directory account check against the directory stand-in, and the save's error path.</summary>
[Collection("site")]
public class EditPasswordTests
{
    /// <summary>
    /// Saves and generates post to this path plus ?NavFrom=PasswordsHome, the same URL the record
    /// was opened with.
    /// </summary>
    private const string Url = "/passwords/shared/editpassword.aspx";

    /// <summary>
    /// Appends the first 8 hex digits of a new GUID, so NewId("Save-") gives something like
    /// Save-3f9a0c1b; titles, lists and domains from different tests and runs then do not clash in
    /// the shared database.
    /// </summary>
    private static string NewId(string prefix) => prefix + Guid.NewGuid().ToString("N").Substring(0, 8);

    /// <summary>A domain of its own whose FQDN is the directory stand-in (127.0.0.1), read by an anonymous privileged account; returns its NetBIOS name.</summary>
    private static string NewDomain()
    {
        string netbios = NewId("D");
        // RETURNING hands back the new account's key, which the domain row stores as its pareadid.
        object account = Database.Scalar($"INSERT INTO privilegedaccounts (username, description) VALUES ('', '{netbios}') RETURNING privilegedaccountid");
        // The LDAP base DC=security,DC=test matches the security.test and SECURITY user names that
        // the check tests post.
        Database.Scalar($"INSERT INTO addomains (addomainnetbios, addomainldap, fqdn, pareadid) VALUES ('{netbios}', 'DC=security,DC=test', '127.0.0.1', {account})");
        return netbios;
    }

    /// <summary>Checks an account's password on the page and returns the page; the domain goes again after, as the service's tests sync every domain.</summary>
    private static string Check(string userName, string password)
    {
        var browser = new Browser();
        // The GET fills Page with the form, whose hidden fields PostBack must resend.
        browser.Get(Url);
        string domain = NewDomain();
        // An empty event target plus the .x/.y coordinates posts an image-button click; finally
        // deletes the domain even when the post throws.
        try { return browser.PostBack(Url, "", "DomainOrHost", domain, "UserName", userName, "Password", password, "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1"); }
        finally { Database.Scalar($"DELETE FROM addomains WHERE addomainnetbios = '{domain}'"); }
    }

    [Theory]
    [InlineData("Password¿x", "Password Copied to Clipboard")]
    [InlineData("UserName¿x", "UserName Copied to Clipboard")]
    public void CopyingToTheClipboardIsAudited(string field, string activity)
    {
        string title = NewId("copy-");
        var browser = new Browser();
        browser.Get(Url);
        // hiddenPasswordField carries the field name, then ¿, then a value; the AddAuditLink
        // postback is what writes the audit row.
        browser.PostBack(Url, "AddAuditLink", "Title_Field", title, "hiddenPasswordField", field);
        Assert.Contains("top.initiateClipboardClear();", browser.Page);
        // In the LIKE pattern the doubled quotes are literal quotes, so exactly one row must name
        // the title in single quotes.
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = '{activity}' AND description LIKE '%''{title}''%'"));
    }

    [Theory]
    [InlineData("eenabled@security.test")]
    [InlineData("SECURITY\\eenabled")]
    public void TheCheckConfirmsAMatchingPasswordInTheDirectory(string userName)
    {
        // The UPN and the DOMAIN\name form must reach the same enabled account and match its
        // password.
        string page = Check(userName, "Ev3-Passw0rd");
        Assert.Contains("ShowVerifyStatus('UserName and Password matches');", page);
        Assert.Contains("checkpassword_ok.png", page);
    }

    [Theory]
    [InlineData("eenabled@security.test", "wrong", "Password does not match")]
    [InlineData("nobody@security.test", "x", "Account cannot be found")]
    [InlineData("ddisabled@security.test", "D4n-Passw0rd", "Account is disabled preventing validation")]
    [InlineData("llocked@security.test", "L0u-Passw0rd", "Account is locked preventing validation")]
    public void TheCheckReportsWhyAnAccountCannotBeValidated(string userName, string password, string message) =>
        Assert.Contains("PasswordDoesNotMatch('" + message + "'", Check(userName, password));

    [Fact]
    public void TheCheckNeedsADomain()
    {
        var browser = new Browser();
        browser.Get(Url);
        // No DomainOrHost is added, so the field keeps whatever the freshly loaded form held and
        // the page must ask for a domain.
        Assert.Contains("You must first select an Active Directory Domain", browser.PostBack(Url, "", "UserName", "eenabled@security.test", "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1"));
    }

    /// <summary>Adds a password to a list of its own and the user's favourites (the given settings on each); returns its ID.</summary>
    private static object NewPassword(string title, string list = null, string password = null)
    {
        // The list is named L plus the title, with tree path \Folder (later expected in the reset
        // queue) and fixed policy and generator IDs.
        object listId = Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid, passwordgeneratorid) VALUES ('L{title}', '\\Folder', 1, 0) RETURNING passwordlistid");
        // list and password are raw SET clauses, e.g. "passwordgeneratorid = 5", spliced into an
        // UPDATE so a test can set any columns; null skips the update.
        if (list != null) Database.Scalar($"UPDATE passwordlists SET {list} WHERE passwordlistid = {listId}");
        // Grants SECURITY\admin the A permission on the list; the favourites row below is what
        // puts the password on that user's home page.
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\\admin', 'A')");
        object id = Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid) VALUES ('{title}', 'u{title}', {listId}) RETURNING passwordid");
        if (password != null) Database.Scalar($"UPDATE passwords SET {password} WHERE passwordid = {id}");
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\\admin')");
        return id;
    }

    /// <summary>Opens a password from the home page's favourites grid, as the site does, and returns the edit page.</summary>
    private static string OpenFromHome(Browser browser, string title)
    {
        // Shows the Favorite Passwords panel and raises the record count to 500, so the new
        // favourite stays listed when earlier tests have left many others.
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone3:Favorite Passwords:True', homepage_records = 500 WHERE userid = 'SECURITY\\admin'");
        browser.Get("/passwords/shared/default.aspx");
        // Finds the grid link whose text is exactly the title, in its HTML-encoded __doPostBack
        // form, and posts its control ID; with no match the group is empty and an empty event
        // target is posted.
        browser.PostBack("/passwords/shared/default.aspx", Regex.Match(browser.Page, "__doPostBack\\(&#39;([^&]*FavoritePasswordsGrid[^&]*LinkButton1)&#39;,&#39;&#39;\\)\">" + title + "<").Groups[1].Value);
        return browser.Get(Url + "?NavFrom=PasswordsHome");
    }

    /// <summary>
    /// For tests that need some editable record but not its title or ID.
    /// </summary>
    private static void OpenFromHome(Browser browser) { string title = NewId("Save-"); NewPassword(title); OpenFromHome(browser, title); }

    /// <summary>The value of the page's input, or of the selected option of its list.</summary>
    private static string Field(string page, string name)
    {
        // Takes the first input tag of that name, or the select block up to the first </select>
        // after it, as the lazy [\s\S]*? stops there.
        string element = Regex.Match(page, $"<input[^>]*name=\"{name}\"[^>]*>|<select[^>]*name=\"{name}\"[\\s\\S]*?</select>").Value;
        // Selects read the option written as value="..." selected, in that order; a missing
        // element or value gives "", which the second record's empty URL relies on.
        return WebUtility.HtmlDecode(Regex.Match(element, element.StartsWith("<input") ? "value=\"([^\"]*)\"" : "value=\"([^\"]*)\" selected").Groups[1].Value);
    }

    [Fact]
    public void EachPasswordOpensWithItsOwnValues()
    {
        // Opening two records one after the other shows the page does not carry the first one's
        // values into the second.
        string first = NewId("One-"), second = NewId("Two-");
        NewPassword(first, password: "description = 'first', url = 'http://one', checkintime = '10:35', allowexport = true");
        NewPassword(second, password: "description = 'second', checkintime = '07:05'");
        string page = OpenFromHome(new Browser(), first);
        // Check-in 10:35 splits into hour 10 and minute 35; the second record's 07:05 keeps its
        // leading zeros.
        Assert.Equal((first, "first", "http://one", "10", "35"), (Field(page, "Title_Field"), Field(page, "Description"), Field(page, "URL"), Field(page, "CheckInHour"), Field(page, "CheckInMin")));
        Assert.Matches("<input[^>]*name=\"AllowExport\"[^>]*checked", page);
        page = OpenFromHome(new Browser(), second);
        Assert.Equal((second, "second", "", "07", "05"), (Field(page, "Title_Field"), Field(page, "Description"), Field(page, "URL"), Field(page, "CheckInHour"), Field(page, "CheckInMin")));
        Assert.DoesNotMatch("<input[^>]*name=\"AllowExport\"[^>]*checked", page);
    }

    [Fact]
    public void GeneratingFillsThePasswordFromTheListsGenerator()
    {
        string title = NewId("Gen-");
        // Minimum and maximum length are both 10, so the generated value must be exactly ten
        // characters, all digits.
        object generator = Database.Scalar($"INSERT INTO passwordgenerators (generatorname, pg_includealphaspecial, pg_minlength, pg_maxlength, pg_numericchars, pg_prefixappendwords) VALUES ('{title}', true, 10, 10, true, 'A') RETURNING passwordgeneratorid");
        NewPassword(title, $"passwordgeneratorid = {generator}");
        var browser = new Browser();
        OpenFromHome(browser, title);
        // Posted to the URL the record was opened with, so the generator used is the one set on
        // this record's list.
        string page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "", "GeneratePasswordButton.x", "1", "GeneratePasswordButton.y", "1");
        Assert.Matches("^[0-9]{10}$", Field(page, "Password"));
        Assert.Contains("BeginPasswordCheckCompliance();", page);
    }

    /// <summary>The account type, script and host go again after, as other parts' tests read every one.</summary>
    [Fact]
    public void SavingStoresTheEditsAndQueuesTheResetOfAHostAccount()
    {
        string title = NewId("Reset-");
        object type = Database.Scalar($"INSERT INTO accounttypes (accounttype) VALUES ('{title}') RETURNING accounttypeid");
        object script = Database.Scalar($"INSERT INTO scripts (scriptname) VALUES ('{title}') RETURNING scriptid");
        object host = Database.Scalar($"INSERT INTO hosts (hostname) VALUES ('h{title}') RETURNING hostid");
        try
        {
            // Reset is enabled on the list and on the password, which links to the new account
            // type, script and host.
            object id = NewPassword(title, "passwordresetenabled = true", $"accounttypeid = {type}, scriptid = {script}, hostid = {host}, passwordresetenabled = true");
            var browser = new Browser();
            OpenFromHome(browser, title);
            string page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton", "Title_Field", title + "x", "Password", "N3w-Passw0rd", "ConfirmPassword", "N3w-Passw0rd");
            Assert.Contains("SaveButtonClicked('Password successfully Saved.'", page);
            // The row is found only if the save kept its account type, script and host, so a null
            // here means a link or the title changed.
            Assert.Equal(title + "x", Database.Scalar($"SELECT title FROM passwords WHERE passwordid = {id} AND accounttypeid = {type} AND scriptid = {script} AND hostid = {host}"));
            // The queued reset carries the new title, the list's \Folder path, the host's name and
            // the script.
            Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM resettasksqueue WHERE passwordid = {id} AND title = '{title}x' AND treepath = '\\Folder' AND hostname = 'h{title}' AND scriptid = {script}"));
            // Reopening under the new title shows the new password back in the Password field.
            Assert.Equal("N3w-Passw0rd", Field(OpenFromHome(browser, title + "x"), "Password"));
        }
        finally { Database.Scalar($"DELETE FROM hosts WHERE hostid = {host}; DELETE FROM scripts WHERE scriptid = {script}; DELETE FROM accounttypes WHERE accounttypeid = {type}"); }
    }

    /// <summary>A text field and an encrypted password field, as the list's column settings have them; the others are not visible.</summary>
    [Fact]
    public void GenericFieldsShowWithTheirLabelsAndSave()
    {
        string title = NewId("Generic-");
        object id = NewPassword(title, password: "genericfield1 = 'red'");
        // Builds genericfield1_settings to genericfield10_settings and selects two custom settings
        // plus eight copies of a third, keyed by the password's list.
        Database.Scalar($"INSERT INTO passwordlistcolumnsettings (passwordlistid, {string.Join(", ", Enumerable.Range(1, 10).Select(n => $"genericfield{n}_settings"))}) " +
                        $"SELECT passwordlistid, 'True;False;Colour;1;;;;False', 'True;False;Secret;3;;;;True'{string.Concat(Enumerable.Repeat(", 'False;False;;1;;;;False'", 8))} FROM passwords WHERE passwordid = {id}");
        var browser = new Browser();
        string page = OpenFromHome(browser, title);
        Assert.Contains(">Colour</span>", page);
        Assert.Contains(">Secret</span>", page);
        Assert.Equal("red", Field(page, "GenericField1"));
        Assert.DoesNotContain("name=\"GenericField3\"", page);
        // Field 2 posts under GenericField2Password; the stored column must differ from S3cret
        // while reopening shows S3cret, so the value is kept transformed and turned back for
        // display.
        page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton", "GenericField1", "blue", "GenericField2Password", "S3cret");
        Assert.Contains("SaveButtonClicked('Password successfully Saved.'", page);
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM passwords WHERE passwordid = {id} AND genericfield1 = 'blue' AND genericfield2 <> 'S3cret'"));
        page = OpenFromHome(browser, title);
        Assert.Equal(("blue", "S3cret"), (Field(page, "GenericField1"), Field(page, "GenericField2Password")));
    }

    [Fact]
    public void ASaveKeepsThePasswordsValidationScript()
    {
        string title = NewId("Validate-");
        // A random ID of 100000 or more keeps clear of other rows; the finally removes it.
        int script = Random.Shared.Next(100000, int.MaxValue);
        Database.Scalar($"INSERT INTO validationscripts (scriptid) VALUES ({script})");
        try
        {
            object id = NewPassword(title, password: $"validationscriptid = {script}");
            var browser = new Browser();
            Assert.Equal(script.ToString(), Field(OpenFromHome(browser, title), "ValidationScripts"));
            // Nothing is edited, so the list posts back the option the page selected.
            Assert.Contains("SaveButtonClicked('Password successfully Saved.'", browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton"));
            // Compared as a boxed int, so the column must come back as a 32-bit integer equal to
            // script.
            Assert.Equal(script, Database.Scalar($"SELECT validationscriptid FROM passwords WHERE passwordid = {id}"));
        }
        finally { Database.Scalar($"DELETE FROM validationscripts WHERE scriptid = {script}"); }
    }

    [Fact]
    public void ASaveWithoutATitleIsRefusedWithItsMessage()
    {
        string title = NewId("Keep-");
        object id = NewPassword(title);
        var browser = new Browser();
        OpenFromHome(browser, title);
        // Only the title is blanked; the old title must stay in the database.
        string page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton", "Title_Field", "");
        Assert.Contains("Title is a required field", page);
        Assert.DoesNotContain("SaveButtonClicked(", page);
        Assert.Equal(title, Database.Scalar($"SELECT title FROM passwords WHERE passwordid = {id}"));
    }

    /// <summary>Checks whose bind fails close their directory connection, rather than leave it to Mono's finalizer (run by requests that make garbage), and the site keeps serving.</summary>
    [Fact]
    public void TheSiteKeepsServingAfterChecksWhoseBindFails()
    {
        var browser = new Browser();
        for (int i = 0; i < 5; i++)
        {
            Assert.Contains("Password does not match", Check("eenabled@security.test", "wrong"));
            // After each failed check no established connection to port 389 may remain, and thirty
            // home-page loads must still render the grid.
            Assert.DoesNotContain(IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpConnections(), c => c.RemoteEndPoint.Port == 389 && c.State == TcpState.Established);
            for (int j = 0; j < 30; j++) Assert.Contains("FavoritePasswordsGrid", browser.Get("/passwords/shared/default.aspx"));
        }
    }

    /// <summary>Checks of the right password close a connection bound with it: Mono's LDAP client closed its socket under the reader thread, then aborted that thread, and about one close in a hundred killed the site (stubs/NovellLdap).</summary>
    [Fact]
    public void TheSiteKeepsServingAfterChecksOfTheRightPassword()
    {
        // Each check makes its own session and domain and must get the match message.
        for (int i = 0; i < 100; i++)
            Assert.Contains("UserName and Password matches", Check("eenabled@security.test", "Ev3-Passw0rd"));
    }

    [Fact]
    public void AFailedSaveShowsNoSavedDialogAndRecordsTheError()
    {
        var browser = new Browser();
        OpenFromHome(browser);
        // The highest debug ID before the save (0 on an empty table through COALESCE) limits the
        // count to rows this save writes.
        long lastDebug = Convert.ToInt64(Database.Scalar("SELECT COALESCE(MAX(debugid), 0) FROM debuginfo"));
        // An expiry-day count of x makes the save fail; one General Error row starting Error Code
        // = and naming QueuePasswordReset must be written.
        string page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton", "Title_Field", "Edited", "AddDaysToExpiryDate", "x");
        Assert.DoesNotContain("SaveButtonClicked(", page);
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM debuginfo WHERE debugid > {lastDebug} AND category = 'General Error' AND debuginformation LIKE 'Error Code = %QueuePasswordReset%'"));
    }
}
