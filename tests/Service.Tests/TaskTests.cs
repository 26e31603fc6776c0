/*
 * Drives the running service from outside and checks the effects of its timed tasks. Most tests
 * write rows through service.Exec, wait with Service.Within for the change a task should make, and
 * then check it by counting rows, searching the text returned by service.Mails(), or reading
 * files. Row values carry Tag or a fresh GUID so that tests and repeated runs can pick out their
 * own rows. The scheduled-report helpers are used in order: Owner makes a recipient, DueNow picks
 * a time in the current minute, Report inserts a report due then, Mailed waits for its mail, and
 * Row pulls a table row out of that mail. Tests that call service.Run stop the returned handle in
 * a finally block.
 */
using Xunit;

namespace Service.Tests;

/// <summary>One test for each task the service's timers run, each seen in the database or a stand-in's record.</summary>
[Collection("service")]
public class TaskTests(Service service)
{
    /// <summary>
    /// The first eight hex digits of one GUID. Because the field is static, every test in the class
    /// shares the same suffix for a run. Tests that use the same prefix, such as "Timed " + Tag,
    /// therefore produce the same name.
    /// </summary>
    private static readonly string Tag = Guid.NewGuid().ToString("N")[..8];

    /// <summary>
    /// Uses local time, like the other timestamps written here. A negative argument gives a time in
    /// the future: MinutesAgo(-60) is one hour from now.
    /// </summary>
    private static DateTime MinutesAgo(double minutes) => DateTime.Now.AddMinutes(-minutes);

    /// <summary>
    /// Meant for statements ending in RETURNING; the first returned value is converted to the new
    /// row's id. Convert.ToInt32 turns a null object into 0 and throws on text that is not numeric.
    /// </summary>
    private int Insert(string sql, params object[] args) => Convert.ToInt32(service.Exec(sql, args));

    /// <summary>
    /// The table and key are pasted into the SQL text, and only the id is passed as $1. The result
    /// is returned as Service.Within gives it, and callers assert on it being true.
    /// </summary>
    private bool Gone(string table, string key, int id, int seconds = 20) => Service.Within(seconds, () => service.Count($"{table} WHERE {key} = $1", id) == 0);

    [Fact]
    public void ExpiredSelfDestructMessagesAreRemoved()
    {
        // Expired one minute ago, so it is due for removal.
        int expired = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(1));
        // MinutesAgo(-60) expires an hour from now. Checking that this row is still there after
        // the expired one is gone shows that only past rows are removed.
        int live = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(-60));
        Assert.True(Gone("selfdestruct", "selfdestructid", expired));
        Assert.Equal(1, service.Count("selfdestruct WHERE selfdestructid = $1", live));
    }

    [Fact]
    public void MaintenanceModePausesTheTasks()
    {
        // Sets the maintenance user on every systemsettings row. The finally block clears it even
        // when the assertion fails, so the other tests' tasks are not left paused.
        service.Exec("UPDATE systemsettings SET maintenancemodeuserid = 'SECURITY\\admin'");
        int expired;
        try
        {
            // The setting stays in place for three seconds before the expired row exists. The row
            // then has four more seconds in which it must not be removed.
            Thread.Sleep(3000);
            expired = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(1));
            Thread.Sleep(4000);
            Assert.Equal(1, service.Count("selfdestruct WHERE selfdestructid = $1", expired));
        }
        finally { service.Exec("UPDATE systemsettings SET maintenancemodeuserid = NULL"); }
        // Once maintenance mode is cleared, the same row has to disappear. This shows the task was
        // paused, not broken.
        Assert.True(Gone("selfdestruct", "selfdestructid", expired));
    }

    [Fact]
    public void QueuedEmailsAreSentWithTheirTokensReplacedAndAudited()
    {
        string user = "SECURITY\\qe" + Tag, address = $"qe{Tag}@security.test";
        // Puts four bracketed tokens in the template's body. The generic mailbox should receive a
        // copy as well.
        service.Exec("UPDATE emailtemplates SET emailsubject = 'Password added', emailbody = 'Hello [ToFirstName], [UserName] added [Password] to [PasswordList].', " +
                     "genericmailboxes = 'copies@security.test' WHERE category = 'Password Added'");
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Quinn', 'Ewe', $2, true)", user, address);
        // The list name contains angle brackets, so the assertion below can check HTML escaping.
        // fromfirstname and fromsurname together fill [UserName].
        int email = Insert("INSERT INTO queuedemail (category, toemailaddress, tofirstname, touserid, fromfirstname, fromsurname, passwordlist, passwordtitle, passwordlistid, passwordid, emaildate) " +
                           "VALUES ('Password Added', $1, 'Quinn', $2, 'Ann', 'Admin', 'Team <List>', 'Router', 0, 0, $3) RETURNING emailid", address, user, DateTime.Now);
        Assert.True(Gone("queuedemail", "emailid", email));
        // Traced through the template: [ToFirstName] gives Quinn, [UserName] gives "Ann Admin",
        // [Password] takes passwordtitle (Router), and [PasswordList] gives "Team &lt;List&gt;"
        // once escaped.
        Assert.Contains(service.Mails(), m => m.Contains("To: " + address) && m.Contains("Hello Quinn, Ann Admin added Router to Team &lt;List&gt;."));
        // The copy to the generic mailbox lists the real recipient's address after the line
        // breaks.
        Assert.Contains(service.Mails(), m => m.Contains("To: copies@security.test") && m.Contains("following recipients:<br><br>" + address));
        // "Ewe" appears only in the useraccounts row. The audit text must therefore name the
        // recipient from that account, not from the queued row.
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Email Sent' AND strpos(description, $1) > 0", $"Quinn Ewe ({address})"));
    }

    [Fact]
    public void GhostedFolderPermissionsAreRemovedAfterAccessChanges()
    {
        // A folder with manual and propagated permissions both off, so its access is expected to
        // come from its children.
        int folder = Insert("INSERT INTO passwordlists (passwordlist, folder, manualfolderpermissions, propagatepermissions, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, true, false, false, 1, 0) RETURNING passwordlistid", "Folder " + Tag);
        int list = Insert("INSERT INTO passwordlists (passwordlist, folder, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, false, 1, 0) RETURNING passwordlistid", "List " + Tag);
        // Places the folder under the root (parent 0) and the list inside the folder.
        service.Exec("INSERT INTO treeviewstate (parentlistid, passwordlistid) VALUES (0, $1), ($1, $2)", folder, list);
        // The ghost user can view the folder but has no rights on the list inside it.
        int ghost = Insert("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid) VALUES ($1, 'V', 'SECURITY\\ghost') RETURNING passwordlistaclid", folder);
        // The kept user has rights on both the folder and the list, so that entry must survive.
        service.Exec("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid) VALUES ($1, 'A', 'SECURITY\\kept'), ($2, 'A', 'SECURITY\\kept')", folder, list);
        // An 'Access Removed' audit row is the change this test makes. The ghost entry is expected
        // to go after it.
        service.Exec("INSERT INTO auditing (activity, auditdate) VALUES ('Access Removed', $1)", DateTime.Now);
        Assert.True(Gone("passwordlistsacl", "passwordlistaclid", ghost));
        // Only the kept user's folder entry remains.
        Assert.Equal(1, service.Count("passwordlistsacl WHERE passwordlistid = $1", folder));
    }

    [Fact]
    public void ExpiredUserAccountsAreDisabled()
    {
        string user = "SECURITY\\old" + Tag;
        // The account expired an hour ago but is still enabled.
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, enabled, accountexpirydate) VALUES ($1, 'Old', 'Account', true, $2)", user, MinutesAgo(60));
        Assert.True(Service.Within(20, () => service.Count("useraccounts WHERE userid = $1 AND enabled = false", user) == 1));
        Assert.True(Service.Within(5, () => service.Count("auditing WHERE activity = 'User Account Disabled' AND strpos(description, $1) > 0", user) == 1));  // audited just after
    }

    [Fact]
    public void TimeBasedAccessToPasswordListsIsRemoved()
    {
        int list = Insert("INSERT INTO passwordlists (passwordlist, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, 1, 0) RETURNING passwordlistid", "Timed " + Tag);
        // Access expired one minute ago. It should be deleted and audited against the list's id.
        int acl = Insert("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid, accessexpiresat) VALUES ($1, 'V', 'SECURITY\\timed', $2) RETURNING passwordlistaclid", list, MinutesAgo(1));
        Assert.True(Gone("passwordlistsacl", "passwordlistaclid", acl));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Access Removed' AND passwordlistid = $1", list));
    }

    [Fact]
    public void TimeBasedAccessToPasswordsIsRemoved()
    {
        int list = Insert("INSERT INTO passwordlists (passwordlist, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, 1, 0) RETURNING passwordlistid", "Timed " + Tag);
        int password = Insert("INSERT INTO passwords (passwordlistid, title) VALUES ($1, 'Timed') RETURNING passwordid", list);
        // The same as the list case, but on a single password's ACL. The audit row is matched by
        // passwordid.
        int acl = Insert("INSERT INTO passwordsacl (passwordid, permissions, userid, accessexpiresat) VALUES ($1, 'V', 'SECURITY\\timed', $2) RETURNING passwordaclid", password, MinutesAgo(1));
        Assert.True(Gone("passwordsacl", "passwordaclid", acl));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Access Removed' AND passwordid = $1", password));
    }

    [Fact]
    public void MailIsSentThroughTheMailboxAccountWithItsStoredPassword()
    {
        string address = $"mb{Tag}@security.test";
        // Unlike the template test, this queued email has no sender or list fields. Only the
        // mail's envelope login is checked.
        service.Exec("INSERT INTO queuedemail (category, toemailaddress, tofirstname, touserid, passwordlistid, passwordid, emaildate) VALUES ('Password Added', $1, 'Mo', 'SECURITY\\admin', 0, 0, $2)", address, DateTime.Now);
        Assert.True(Service.Within(20, () => service.Mails().Any(m => m.Contains("To: " + address) && m.Contains("X-Envelope-Login: SECURITY\\mailer"))));
    }

    // Scheduled reports: a user with an address who owns them, a time they are all due at (in
    // this minute), each report (its name) and its mail, and a row of its table by its cells.
    private string Owner()
    {
        // Uses its own GUID suffix, not Tag, so every report test gets its own owner within the
        // same run.
        string owner = "SECURITY\\owner" + Guid.NewGuid().ToString("N")[..8];
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Report', 'Owner', $2, true)", owner, owner[9..] + "@security.test");
        return owner;
    }

    private static DateTime DueNow()
    {
        // The result is ignored; only the wait matters. If called at 12:04:55, it waits until
        // 12:05:00, so the returned time leaves at least ten seconds of its minute for inserting
        // reports.
        Service.Within(15, () => DateTime.Now.Second < 50);
        return DateTime.Now;
    }

    private string Report(string owner, DateTime at, int kind, string settings = "", params object[] values)
    {
        // The kind is in the name so a failing subject can be traced to its type. The GUID keeps
        // the subject unique across calls.
        string name = $"Report {kind} {Guid.NewGuid():N}";
        // settings starts with a comma and names extra columns. Each extra value gets the next
        // placeholder from $6. With ", expiringpasswordsperiod, queryexpiredpasswords" and values
        // 7, true, the statement ends "reportminute, expiringpasswordsperiod,
        // queryexpiredpasswords) VALUES ($1, $2, $3, 'D', $4, $5, $6, $7)". The column count and
        // the value count must match.
        service.Exec($"INSERT INTO scheduledreports (reportname, reporttype, userid, interval, reporthour, reportminute{settings}) VALUES ($1, $2, $3, 'D', $4, $5{string.Concat(values.Select((_, i) => $", ${i + 6}"))})",
                     new object[] { name, kind, owner, at.Hour, at.Minute }.Concat(values).ToArray());
        return name;
    }

    private string Mailed(string report)
    {
        string mail = null;
        // Reads service.Mails() again on each check until a mail's subject line contains the
        // report name.
        Service.Within(30, () => (mail = service.Mails().FirstOrDefault(m => m.Contains("Subject: " + report))) != null);
        // Gives "" rather than null when no mail came. Row and Contains then simply find nothing.
        return mail ?? "";
    }

    /// <summary>
    /// Cuts the mail at each "&lt;tr&gt;" and keeps the text before "&lt;/tr&gt;". It returns the
    /// first row holding every cell as an exact "&lt;td&gt;…&lt;/td&gt;", or "" if none does. An
    /// empty cell argument matches "&lt;td&gt;&lt;/td&gt;".
    /// </summary>
    private static string Row(string mail, params string[] cells) => mail.Split("<tr>").Select(r => r.Split("</tr>")[0]).FirstOrDefault(r => cells.All(c => r.Contains($"<td>{c}</td>"))) ?? "";

    [Fact]
    public void PasswordReportsListTheirRecords()
    {
        string owner = Owner(), member = "SECURITY\\member" + Tag, guest = "SECURITY\\guest" + Tag, alpha = "Alpha" + Tag, beta = "Beta" + Tag, gamma = "Gamma" + Tag;
        int policy = Insert("INSERT INTO passwordstrengthpolicies (policyname, policydescription, calculationweightings, preferredpasswordlength, minimumlowercasecharacters, minimumuppercasecharacters, " +
                            "minimumnumericcharacters, minimumsymbolcharacters, requiresupperandlowercase, passwordstrengthcompliance) VALUES ($1, '', '25;25;25;25', 12, 1, 1, 1, 1, true, 3) RETURNING passwordstrengthpolicyid", "Strict " + Tag);
        int list = Insert("INSERT INTO passwordlists (passwordlist, treepath, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, '\\Reports', $2, 0) RETURNING passwordlistid", "Reports " + Tag, policy);
        int Password(string title, string password, DateTime? expiry)
        {
            int id = Insert("INSERT INTO passwords (passwordlistid, title, username, expirydate, lastupdated) VALUES ($1, $2, 'svc', $3, $4) RETURNING passwordid", list, title, expiry, DateTime.Now);
            // The stored value is built from the new row's id. That is why the row is inserted
            // first and the password is set afterwards.
            service.Exec("UPDATE passwords SET password = $1 WHERE passwordid = $2", Service.Encrypt(id + "¿" + password), id);
            return id;
        }
        // Alpha expires in three days and gamma never expires, with a short, weak password. Alpha
        // and beta share the same password.
        int alphaID = Password(alpha, "Same-Secret1!" + Tag, DateTime.Now.AddDays(3)), gammaID = Password(gamma, "weak" + Tag, null);
        // Beta expired yesterday.
        Password(beta, "Same-Secret1!" + Tag, DateTime.Now.AddDays(-1));
        int group = Insert("INSERT INTO securitygroups (securitygroupname) VALUES ($1) RETURNING securitygroupid", "Readers " + Tag);
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname) VALUES ($1, 'Mem', 'Ber'), ($2, 'Gue', 'St')", member, guest);
        service.Exec("INSERT INTO securitygroupsmembership (securitygroupid, userid) VALUES ($1, $2)", group, member);
        // The owner gets 'A' on the list directly, and the Readers group gets 'V'.
        service.Exec("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid, securitygroupid) VALUES ($1, 'A', $2, NULL), ($1, 'V', NULL, $3)", list, owner, group);
        // The guest has rights on gamma alone, not on the list.
        service.Exec("INSERT INTO passwordsacl (passwordid, permissions, userid) VALUES ($1, 'M', $2)", gammaID, guest);
        // Nine days back, so the date is well away from today's.
        DateTime viewed = DateTime.Now.AddDays(-9);
        service.Exec("INSERT INTO auditing (activity, auditdate, passwordid, passwordlistid) VALUES ('Password Viewed', $1, $2, $3)", viewed, alphaID, list);
        DateTime at = DueNow();
        // Kind 0 with a seven-day period catches alpha (three days) but not the already expired
        // beta. Kind 13 also sets queryexpiredpasswords, so both should appear.
        string expiring = Report(owner, at, 0, ", expiringpasswordsperiod", 7), alsoExpired = Report(owner, at, 13, ", expiringpasswordsperiod, queryexpiredpasswords", 7, true);
        // Inserts all six reports at the same due time first, then waits for each mail in turn.
        // This gives a map from kind to mail text, or "" for a missing mail.
        var mails = new[] { 5, 6, 7, 8, 9, 14 }.ToDictionary(kind => kind, kind => Report(owner, at, kind)).ToDictionary(r => r.Key, r => Mailed(r.Value));

        string mail = Mailed(expiring);
        Assert.True(Row(mail, alpha) != "" && Row(mail, beta) == "");
        mail = Mailed(alsoExpired);
        Assert.True(Row(mail, alpha) != "" && Row(mail, beta) != "");
        Assert.Contains("<td>V</td>", Row(mails[5], "Reports " + Tag, "", "", "Readers " + Tag));   // list permissions, and a password's
        Assert.Contains("<td>M</td>", Row(mails[5], gamma, guest));
        // Takes the text after the last "<td>" of the row, that is, its final cell with its
        // closing tag.
        string duplication(string title) => Row(mails[6], title).Split("<td>").Last();
        // Alpha and beta have the same password, so their last cells must match. Gamma, whose
        // password is unique, is absent, and the secret itself never appears in the mail.
        Assert.True(duplication(alpha) == duplication(beta) && Row(mails[6], gamma) == "" && !mails[6].Contains("Same-Secret1!"));
        // The view recorded nine days ago must appear in alpha's row, written in M/d/yyyy form.
        Assert.Contains(viewed.ToString("M/d/yyyy"), Row(mails[7], alpha));
        // The member reaches alpha only through the Readers group. The guest appears with gamma
        // but never with alpha.
        Assert.True(Row(mails[8], alpha, member, "Readers " + Tag) != "" && Row(mails[8], gamma, guest) != "" && Row(mails[8], alpha, guest) == "");
        // Alpha's row and gamma's row must show different True/False cells. The plain password
        // text must not appear in this mail either.
        Assert.True(Row(mails[9], alpha).Contains("<td>4</td><td>True</td>") && Row(mails[9], gamma).Contains("<td>False</td>") && !mails[9].Contains("Same-Secret1!"));
        Assert.NotEqual("", Row(mails[14], alpha));
    }

    [Fact]
    public void AuditingReportsFollowTheirFiltersAndAnEmptyOneIsNotSentWhenSoSet()
    {
        string owner = Owner();
        int mine = Insert("INSERT INTO passwordlists (passwordlist, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, 1, 0) RETURNING passwordlistid", "Mine " + Tag), other = Insert("INSERT INTO passwordlists (passwordlist, passwordstrengthpolicyid, passwordgeneratorid) VALUES ($1, 1, 0) RETURNING passwordlistid", "Other " + Tag);
        service.Exec("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid) VALUES ($1, 'V', $2)", mine, owner);
        // Writes one audit row and returns its tagged description. The tests look for that text in
        // each mail.
        string Audit(string what, string activity, int platform, int? list, int daysAgo)
        {
            service.Exec("INSERT INTO auditing (activity, description, platform, passwordlistid, auditdate) VALUES ($1, $2, $3, $4, $5)", activity, what + Tag, platform, list, DateTime.Now.AddDays(-daysAgo));
            return what + Tag;
        }
        // The six rows differ in a single point each: platform (mobile and web), age (old),
        // activity (updated), list (elsewhere), or no list at all (general).
        string mobile = Audit("viewed on mobile ", "Password Viewed", 1, mine, 0), old = Audit("viewed long ago ", "Password Viewed", 1, mine, 3), web = Audit("viewed on the web ", "Password Viewed", 0, mine, 0),
               updated = Audit("updated ", "Password Updated", 1, mine, 0), elsewhere = Audit("viewed elsewhere ", "Password Viewed", 1, other, 0), general = Audit("general ", "Login Attempt Succeeded", 0, null, 0);
        DateTime at = DueNow();
        // No audit row has this activity, and donotsendemailnoresults is set, so the report runs
        // with nothing to send.
        string nothing = Report(owner, at, 2, ", auditingactivity, donotsendemailnoresults", "No Such Activity", true);
        var mails = new Dictionary<string, string[]>
        {
            [Report(owner, at, 2, ", auditingactivity, auditingplatform, auditingquerylastdays", "Password Copied,Password Viewed", "1", 1)] = [mobile, elsewhere],
            [Report(owner, at, 1)] = [mobile, old, web, updated],   // the owner's lists
            [Report(owner, at, 3)] = [general],
            [Report(owner, at, 4)] = [mobile, old, web, updated, elsewhere],
        };
        foreach (var (report, shown) in mails)
        {
            string mail = Mailed(report);
            // Checks both ways for each of the six descriptions: it is in the mail exactly when it
            // is in the expected set.
            Assert.All(new[] { mobile, old, web, updated, elsewhere, general }, a => Assert.Equal(shown.Contains(a), mail.Contains(a)));
        }
        // A lastrun value shows the empty report did run. The next line shows that no mail was
        // sent for it.
        Assert.True(Service.Within(20, () => service.Count("scheduledreports WHERE reportname = $1 AND lastrun IS NOT NULL", nothing) == 1));
        Assert.DoesNotContain(service.Mails(), m => m.Contains("Subject: " + nothing));
    }

    [Fact]
    public void AccountReportsListGroupsUsersAndAdministrators()
    {
        string owner = Owner(), member = "SECURITY\\gm" + Tag, admin = "SECURITY\\sa" + Tag;
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, enabled) VALUES ($1, 'Group', 'Member', true), ($2, 'Direct', 'Admin', true)", member, admin);
        int group = Insert("INSERT INTO securitygroups (securitygroupname) VALUES ($1) RETURNING securitygroupid", "Auditors " + Tag);
        service.Exec("INSERT INTO securitygroupsmembership (securitygroupid, userid) VALUES ($1, $2)", group, member);
        // The group is an administrator with the auditing role. The direct admin has no group and
        // the role set to false.
        service.Exec("INSERT INTO securityadmins (securitygroupid, userid, role_auditing) VALUES ($1, NULL, true), (NULL, $2, false)", group, admin);
        DateTime at = DueNow();
        string groups = Report(owner, at, 10), admins = Report(owner, at, 12);
        // As a CSV file, from midnight every minute.
        string users = Report(owner, at.Date, 11, ", filename, appenddate, repeatreport, repeatreporthour, repeatreportminute", "users", true, true, 0, 1);
        Assert.NotEqual("", Row(Mailed(groups), "Auditors " + Tag, member));
        string mail = Mailed(admins);
        // The member shows up through the Auditors group with three flag cells. The admin's row
        // has an empty cell, for the group it lacks.
        Assert.True(Row(mail, member).Contains($"<td>Auditors {Tag}</td><td>False</td><td>False</td><td>True</td>") && Row(mail, admin, "") != "");
        mail = Mailed(users);
        // With appenddate set, the attachment name carries the report day as yyyyMMdd, for example
        // users_20250102.csv for the second of January 2025.
        Assert.True(mail.Contains("To: " + owner[9..] + "@security.test") && mail.Contains($"users_{at:yyyyMMdd}.csv") && mail.Contains(member));
    }

    [Fact]
    public void HostsOfflineTooLongAreDeletedAtTheSixHourlyRun()
    {
        // Offline for thirty days, against one day for the host that must stay.
        int gone = Insert("INSERT INTO hosts (hostname, unmanaged, lastonline) VALUES ($1, false, $2) RETURNING hostid", "gone-" + Tag, DateTime.Now.AddDays(-30));
        int recent = Insert("INSERT INTO hosts (hostname, unmanaged, lastonline) VALUES ($1, false, $2) RETURNING hostid", "recent-" + Tag, DateTime.Now.AddDays(-1));
        // The returned handle must reach service.Stop. The finally block ensures that even when
        // the wait fails.
        var run = service.Run(new TimeSpan(12, 0, 0));
        try { Assert.True(Gone("hosts", "hostid", gone)); }
        finally { service.Stop(run); }
        Assert.Equal(1, service.Count("hosts WHERE hostid = $1", recent));
    }

    [Fact]
    public void OldDebugDataIsDeletedAtTwoPm()
    {
        // Forty days old, against the row written now that must survive.
        int old = Insert("INSERT INTO debuginfo (debugdatetime, category) VALUES ($1, 'Test') RETURNING debugid", DateTime.Now.AddDays(-40));
        int recent = Insert("INSERT INTO debuginfo (debugdatetime, category) VALUES ($1, 'Test') RETURNING debugid", DateTime.Now);
        var run = service.Run(new TimeSpan(14, 0, 0));
        try { Assert.True(Gone("debuginfo", "debugid", old)); }
        finally { service.Stop(run); }
        Assert.Equal(1, service.Count("debuginfo WHERE debugid = $1", recent));
    }

    [Fact]
    public void HeartbeatSchedulesAreSetInTheOperatingSystemsWindow()
    {
        // The heartbeat window starts at hour 2 and ends at hour 5.
        service.Exec("INSERT INTO operatingsystems (operatingsystem, heartbeatstarthour, heartbeatendhour) VALUES ($1, 2, 5)", "OS " + Tag);
        int host = Insert("INSERT INTO hosts (hostname, operatingsystem) VALUES ($1, $2) RETURNING hostid", "hb-" + Tag, "OS " + Tag);
        // An empty schedule is what the wait below watches for to change.
        int password = Insert("INSERT INTO passwords (title, heartbeatenabled, heartbeatschedule, hostid) VALUES ('Heartbeat', true, '', $1) RETURNING passwordid", host);
        var run = service.Run(new TimeSpan(12, 30, 0));
        string schedule() => service.Exec("SELECT heartbeatschedule FROM passwords WHERE passwordid = $1", password).ToString();
        try { Assert.True(Service.Within(20, () => schedule() != "")); }
        finally { service.Stop(run); }
        // The hour is read from the text before the first ':'. It has to lie from 2 to 4, the
        // start hour up to but not including the end hour.
        Assert.InRange(int.Parse(schedule().Split(':')[0]), 2, 4);
    }

    [Fact]
    public void TheDatabaseIsBackedUpToTheBackupPathAtTheStartTime()
    {
        // Allows ninety seconds, the longest wait here, for the first .bak file to appear.
        Assert.True(Service.Within(90, () => Directory.Exists(service.BackupDir) && Directory.GetFiles(service.BackupDir, "*.bak").Length > 0));
        // Any backup audit row passes, including one from an earlier run.
        Assert.True(service.Count("auditing WHERE activity = 'Backup Performed'") > 0);
    }

    [Fact]
    public void AuditRecordsAreSentToSyslog()
    {
        string text = "syslog check " + Tag;
        service.Exec("INSERT INTO auditing (activity, description, auditdate) VALUES ('Syslog Test', $1, $2)", text, DateTime.Now);
        // The syslog line must contain the activity and the description joined by " - ".
        Assert.True(Service.Within(20, () => File.Exists(service.SyslogFile) && File.ReadAllText(service.SyslogFile).Contains("Syslog Test - " + text)));
    }

    [Fact]
    public void AdSecurityGroupMembershipFollowsTheDirectory()
    {
        // The domain row is added only once and then kept for later runs.
        if (service.Count("addomains WHERE fqdn = '127.0.0.1'") == 0)
            service.Exec("INSERT INTO addomains (addomainnetbios, addomainldap, fqdn) VALUES ('SECURITY', 'DC=security,DC=test', '127.0.0.1')");
        int group = Insert("INSERT INTO securitygroups (securitygroupname, adsecuritygroup) VALUES ('Sync Testers', true) RETURNING securitygroupid");
        // Stale is expected to be removed and jdoe kept. The check below also wants asmith added,
        // giving exactly two members.
        service.Exec("INSERT INTO securitygroupsmembership (securitygroupid, userid) VALUES ($1, 'SECURITY\\stale'), ($1, 'SECURITY\\jdoe')", group);
        Assert.True(Service.Within(20, () => service.Count("securitygroupsmembership WHERE securitygroupid = $1 AND userid IN ('SECURITY\\jdoe', 'SECURITY\\asmith')", group) == 2
                                              && service.Count("securitygroupsmembership WHERE securitygroupid = $1", group) == 2));
        // asmith's address is filled in as part of the same sync.
        Assert.Equal("asmith@security.test", service.Exec("SELECT emailaddress FROM useraccounts WHERE userid = 'SECURITY\\asmith'").ToString());
    }

    [Fact]
    public void AnAdSyncDueWhileOneRunsSendsTheInProgressAlert()
    {
        // A domain controller that takes the connection and never answers keeps a sync running.
        var silent = new System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0);
        // Port 0 lets the system choose a free port. The listener never accepts, so a connection
        // opens but no reply ever comes.
        silent.Start();
        int alerts() => service.Mails().Count(m => m.Contains("Subject: Active Directory Synchronization In Progress"));
        // Counts earlier alerts first, because the mail record may already hold some.
        int before = alerts();
        int domain = Insert("INSERT INTO addomains (addomainnetbios, addomainldap, fqdn) VALUES ('SILENT', 'DC=silent,DC=test', $1) RETURNING addomainid", "127.0.0.1:" + ((System.Net.IPEndPoint)silent.LocalEndpoint).Port);
        int group = Insert("INSERT INTO securitygroups (securitygroupname, adsecuritygroup) VALUES ($1, true) RETURNING securitygroupid", "Silent " + Tag);
        try { Assert.True(Service.Within(30, () => alerts() > before)); }
        finally
        {
            // Deletes the silent domain and its group so later syncs do not run into it again. The
            // listener is stopped last.
            service.Exec("DELETE FROM addomains WHERE addomainid = $1", domain);
            service.Exec("DELETE FROM securitygroups WHERE securitygroupid = $1", group);
            silent.Stop();
        }
    }

    [Fact]
    public void ExcessiveActivityIsReportedToTheSecurityAdministrators()
    {
        string admin = "SECURITY\\admin" + Tag, address = $"admin{Tag}@security.test", greedy = "SECURITY\\greedy" + Tag;
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Security', 'Admin', $2, true)", admin, address);
        // A direct security admin with an email address, so the report has a recipient.
        service.Exec("INSERT INTO securityadmins (userid) VALUES ($1)", admin);
        // Three views by the same user within a moment. The test expects a report naming that user
        // to reach the admin.
        for (int i = 0; i < 3; i++) service.Exec("INSERT INTO auditing (activity, userid, auditdate) VALUES ('Password Viewed', $1, $2)", greedy, DateTime.Now);
        Assert.True(Service.Within(20, () => service.Mails().Any(m => m.Contains(address) && m.Contains("Subject: Excessive Activity Report") && m.Contains(greedy))));
    }
}
