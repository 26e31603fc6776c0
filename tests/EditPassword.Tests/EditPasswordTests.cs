using System.Text.RegularExpressions;
using Xunit;

namespace EditPassword.Tests;

/// <summary>Edit password (032_ASP): generating, the copy audit, the Active Directory account check against the directory stand-in, and the save's error path.</summary>
[Collection("site")]
public class EditPasswordTests
{
    private const string Url = "/passwords/shared/editpassword.aspx";

    private static string NewId(string prefix) => prefix + Guid.NewGuid().ToString("N").Substring(0, 8);

    /// <summary>A domain of its own whose FQDN is the directory stand-in (127.0.0.1), read by an anonymous privileged account; returns its NetBIOS name.</summary>
    private static string NewDomain()
    {
        string netbios = NewId("D");
        object account = Database.Scalar($"INSERT INTO privilegedaccounts (username, description) VALUES ('', '{netbios}') RETURNING privilegedaccountid");
        Database.Scalar($"INSERT INTO addomains (addomainnetbios, addomainldap, fqdn, pareadid) VALUES ('{netbios}', 'DC=security,DC=test', '127.0.0.1', {account})");
        return netbios;
    }

    /// <summary>Checks an account's password on the page and returns the page; the domain goes again after, as the service's tests sync every domain.</summary>
    private static string Check(string userName, string password)
    {
        var browser = new Browser();
        browser.Get(Url);
        string domain = NewDomain();
        try { return browser.PostBack(Url, "", "DomainOrHost", domain, "UserName", userName, "Password", password, "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1"); }
        finally { Database.Scalar($"DELETE FROM addomains WHERE addomainnetbios = '{domain}'"); }
    }

    [Fact]
    public void GeneratingFillsThePasswordWithTheGeneratorsSettings()
    {
        var browser = new Browser();
        browser.Get(Url);
        browser.PostBack(Url, "", "PG_IncludeAlphaSpecial", "on", "MinLength", "12", "MaxLength", "12", "LowerCaseChars", "on", "NumberChars", "on", "PG_NumberOfWords", "0", "PG_MaximumWordLength", "0", "PG_PrefixAppendWords", "A", "GeneratePasswordButton.x", "1", "GeneratePasswordButton.y", "1");
        string generated = Regex.Match(Regex.Match(browser.Page, "<input[^>]*name=\"Password\"[^>]*>").Value, "value=\"([^\"]*)\"").Groups[1].Value;
        Assert.Matches("^[a-z0-9]{12}$", generated);
        Assert.Contains("BeginPasswordCheckCompliance();", browser.Page);
    }

    [Theory]
    [InlineData("Password¿x", "Password Copied to Clipboard")]
    [InlineData("UserName¿x", "UserName Copied to Clipboard")]
    public void CopyingToTheClipboardIsAudited(string field, string activity)
    {
        string title = NewId("copy-");
        var browser = new Browser();
        browser.Get(Url);
        browser.PostBack(Url, "AddAuditLink", "Title_Field", title, "hiddenPasswordField", field);
        Assert.Contains("top.initiateClipboardClear();", browser.Page);
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM auditing WHERE activity = '{activity}' AND description LIKE '%''{title}''%'"));
    }

    [Fact]
    public void TheCheckConfirmsAMatchingPasswordInTheDirectory()
    {
        string page = Check("eenabled@security.test", "Ev3-Passw0rd");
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
        Assert.Contains("You must first select an Active Directory Domain", browser.PostBack(Url, "", "UserName", "eenabled@security.test", "CheckPasswordButton.x", "1", "CheckPasswordButton.y", "1"));
    }

    /// <summary>Opens a password of a list of its own from the home page's favourites grid, as the site does.</summary>
    private static void OpenFromHome(Browser browser)
    {
        string title = NewId("Save-");
        object listId = Database.Scalar($"INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid) VALUES ('L{title}', '\\', 1) RETURNING passwordlistid");
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\\admin', 'A')");
        object id = Database.Scalar($"INSERT INTO passwords (title, username, passwordlistid) VALUES ('{title}', 'u{title}', {listId}) RETURNING passwordid");
        Database.Scalar($"INSERT INTO favoritepasswords (passwordid, userid) VALUES ({id}, 'SECURITY\\admin')");
        Database.Scalar("UPDATE useraccounts SET docksettings = 'Zone3:Favorite Passwords:True', homepage_records = 500 WHERE userid = 'SECURITY\\admin'");
        browser.Get("/passwords/shared/default.aspx");
        browser.PostBack("/passwords/shared/default.aspx", Regex.Match(browser.Page, "__doPostBack\\(&#39;([^&]*FavoritePasswordsGrid[^&]*LinkButton1)&#39;,&#39;&#39;\\)\">" + title + "<").Groups[1].Value);
        browser.Get(Url + "?NavFrom=PasswordsHome");
    }

    [Fact]
    public void AFailedSaveShowsNoSavedDialogAndRecordsTheError()
    {
        var browser = new Browser();
        OpenFromHome(browser);
        long lastDebug = Convert.ToInt64(Database.Scalar("SELECT COALESCE(MAX(debugid), 0) FROM debuginfo"));
        string page = browser.PostBack(Url + "?NavFrom=PasswordsHome", "SaveButton", "Title_Field", "Edited", "AddDaysToExpiryDate", "x");
        Assert.DoesNotContain("SaveButtonClicked(", page);
        Assert.Equal(1L, Database.Scalar($"SELECT COUNT(*) FROM debuginfo WHERE debugid > {lastDebug} AND category = 'General Error' AND debuginformation LIKE 'Error Code = %QueuePasswordReset%'"));
    }
}
