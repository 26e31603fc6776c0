/*
 * Starts the web site once for the "site" collection and gives tests an HTTP session and direct
 * queries. Site climbs from the test binaries to the folder holding run.sh, runs it through bash
 * with output in web.log, and blocks until the port accepts a connection. Browser keeps the last
 * body in Page, from which PostBack rebuilds the form. Database opens a new connection for each
 * query.
 */
using System.Diagnostics;
using System.Net;
using System.Net.Sockets;
using System.Text.RegularExpressions;
using Xunit;

namespace EditPassword.Tests;

/// <summary>Starts the web site with ./run.sh web (on PORT, or 8080) for the tests and stops it after them.</summary>
public sealed class Site : IDisposable
{
    /// <summary>
    /// Browser builds its base address from the same value.
    /// </summary>
    public static readonly int Port = int.Parse(Environment.GetEnvironmentVariable("PORT") ?? "8080");
    private readonly Process process;

    public Site()
    {
        string repo = AppContext.BaseDirectory;
        while (!File.Exists(Path.Combine(repo, "run.sh"))) repo = Path.GetDirectoryName(repo);
        // exec replaces bash with run.sh; logs go to $LOGS, or /tmp/security-logs when it is
        // unset.
        process = Process.Start(new ProcessStartInfo("bash", "-c \"exec ./run.sh web > ${LOGS:-/tmp/security-logs}/web.log 2>&1\"") { WorkingDirectory = repo, UseShellExecute = false });
        var until = DateTime.Now.AddMinutes(8);
        while (true)
        {
            try { using var client = new TcpClient("127.0.0.1", Port); break; }
            catch (SocketException) when (DateTime.Now < until && !process.HasExited) { Thread.Sleep(500); }
        }
    }

    public void Dispose() => process.Kill(true);
}

[CollectionDefinition("site")]
public class SiteCollection : ICollectionFixture<Site> { }

/// <summary>A browser session: keeps cookies, and posts a page's form back with its hidden and text fields, lists and ticked boxes.</summary>
public class Browser
{
    /// <summary>
    /// Redirects are not followed, so a redirect's own body becomes Page; the cookie container
    /// keeps the session across requests.
    /// </summary>
    private readonly HttpClient client = new(new HttpClientHandler { AllowAutoRedirect = false, CookieContainer = new CookieContainer() }) { BaseAddress = new Uri("http://127.0.0.1:" + Site.Port), Timeout = TimeSpan.FromMinutes(2) };
    public string Page;

    /// <summary>Names itself as a browser does: the site's browser definitions (App_Browsers) match its User-Agent.</summary>
    public Browser() => client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64; rv:115.0) Gecko/20100101 Firefox/115.0");

    public string Get(string url) => Send(new HttpRequestMessage(HttpMethod.Get, url));

    public string PostBack(string url, string eventTarget, params string[] fields)
    {
        var values = new Dictionary<string, string>();
        foreach (Match input in Regex.Matches(Page, "<input[^>]*>"))
        {
            string name = Regex.Match(input.Value, "name=\"([^\"]*)\"").Groups[1].Value;
            // Skips unnamed, submit, image, button and disabled inputs and unticked checkboxes or
            // radios; a ticked checkbox without a value sends on.
            if (name != "" && !Regex.IsMatch(input.Value, "type=\"(submit|image|button)\"") && !input.Value.Contains("disabled=\"disabled\"") && !(Regex.IsMatch(input.Value, "type=\"(checkbox|radio)\"") && !input.Value.Contains("checked"))) values[name] = Regex.Match(input.Value, "value=\"([^\"]*)\"") is { Success: true } value ? WebUtility.HtmlDecode(value.Groups[1].Value) : input.Value.Contains("type=\"checkbox\"") ? "on" : "";
        }
        // Accepts selected on either side of value; with no option selected the group lookup
        // yields null.
        foreach (Match select in Regex.Matches(Page, "<select[^>]*name=\"([^\"]*)\"[\\s\\S]*?</select>"))
            values[select.Groups[1].Value] = WebUtility.HtmlDecode(Regex.Match(select.Value, "<option[^>]*selected[^>]*value=\"([^\"]*)\"|<option[^>]*value=\"([^\"]*)\"[^>]*selected").Groups.Cast<Group>().Skip(1).FirstOrDefault(g => g.Success)?.Value);
        values["__EVENTTARGET"] = eventTarget;
        // Name/value pairs that add to or override scraped fields, e.g. ("Title_Field", "") blanks
        // the title.
        for (int i = 0; i < fields.Length; i += 2) values[fields[i]] = fields[i + 1];
        return Send(new HttpRequestMessage(HttpMethod.Post, url) { Content = new FormUrlEncodedContent(values) });
    }

    private string Send(HttpRequestMessage request)
    {
        using var response = client.Send(request);
        return Page = response.Content.ReadAsStringAsync().Result;
    }
}

/// <summary>Reads the database behind the stand-in directly, to see what a job wrote.</summary>
public static class Database
{
    public static object Scalar(string sql)
    {
        using var connection = new Npgsql.NpgsqlConnection("Host=/var/run/postgresql;Username=root;Database=passwordstate");
        connection.Open();
        using var command = new Npgsql.NpgsqlCommand(sql, connection);
        // Returns the first column of the first row, or null when there are no rows.
        return command.ExecuteScalar();
    }
}
