using Xunit;

namespace Service.Tests;

/// <summary>One test for each task the service's timers run, each seen in the database or a stand-in's record.</summary>
[Collection("service")]
public class TaskTests(Service service)
{
    private static readonly string Tag = Guid.NewGuid().ToString("N")[..8];

    private static DateTime MinutesAgo(double minutes) => DateTime.Now.AddMinutes(-minutes);

    private int Insert(string sql, params object[] args) => Convert.ToInt32(service.Exec(sql, args));

    private bool Gone(string table, string key, int id, int seconds = 20) => Service.Within(seconds, () => service.Count($"{table} WHERE {key} = $1", id) == 0);

    [Fact]
    public void ExpiredSelfDestructMessagesAreRemoved()
    {
        int expired = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(1));
        int live = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(-60));
        Assert.True(Gone("selfdestruct", "selfdestructid", expired));
        Assert.Equal(1, service.Count("selfdestruct WHERE selfdestructid = $1", live));
    }

    [Fact]
    public void MaintenanceModePausesTheTasks()
    {
        service.Exec("UPDATE systemsettings SET maintenancemodeuserid = 'SECURITY\\admin'");
        int expired;
        try
        {
            Thread.Sleep(3000);
            expired = Insert("INSERT INTO selfdestruct (expiresat) VALUES ($1) RETURNING selfdestructid", MinutesAgo(1));
            Thread.Sleep(4000);
            Assert.Equal(1, service.Count("selfdestruct WHERE selfdestructid = $1", expired));
        }
        finally { service.Exec("UPDATE systemsettings SET maintenancemodeuserid = NULL"); }
        Assert.True(Gone("selfdestruct", "selfdestructid", expired));
    }

    [Fact]
    public void QueuedEmailsAreSentWithTheirTokensReplacedAndAudited()
    {
        string user = "SECURITY\\qe" + Tag, address = $"qe{Tag}@security.test";
        service.Exec("UPDATE emailtemplates SET emailsubject = 'Password added', emailbody = 'Hello [ToFirstName], [UserName] added [Password] to [PasswordList].', " +
                     "genericmailboxes = 'copies@security.test' WHERE category = 'Password Added'");
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Quinn', 'Ewe', $2, true)", user, address);
        int email = Insert("INSERT INTO queuedemail (category, toemailaddress, tofirstname, touserid, fromfirstname, fromsurname, passwordlist, passwordtitle, passwordlistid, passwordid, emaildate) " +
                           "VALUES ('Password Added', $1, 'Quinn', $2, 'Ann', 'Admin', 'Team <List>', 'Router', 0, 0, $3) RETURNING emailid", address, user, DateTime.Now);
        Assert.True(Gone("queuedemail", "emailid", email));
        Assert.Contains(service.Mails(), m => m.Contains("To: " + address) && m.Contains("Hello Quinn, Ann Admin added Router to Team &lt;List&gt;."));
        Assert.Contains(service.Mails(), m => m.Contains("To: copies@security.test") && m.Contains("following recipients:<br><br>" + address));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Email Sent' AND strpos(description, $1) > 0", $"Quinn Ewe ({address})"));
    }

    [Fact]
    public void GhostedFolderPermissionsAreRemovedAfterAccessChanges()
    {
        int folder = Insert("INSERT INTO passwordlists (passwordlist, folder, manualfolderpermissions, propagatepermissions) VALUES ($1, true, false, false) RETURNING passwordlistid", "Folder " + Tag);
        int list = Insert("INSERT INTO passwordlists (passwordlist, folder) VALUES ($1, false) RETURNING passwordlistid", "List " + Tag);
        service.Exec("INSERT INTO treeviewstate (parentlistid, passwordlistid) VALUES (0, $1), ($1, $2)", folder, list);
        int ghost = Insert("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid) VALUES ($1, 'V', 'SECURITY\\ghost') RETURNING passwordlistaclid", folder);
        service.Exec("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid) VALUES ($1, 'A', 'SECURITY\\kept'), ($2, 'A', 'SECURITY\\kept')", folder, list);
        service.Exec("INSERT INTO auditing (activity, auditdate) VALUES ('Access Removed', $1)", DateTime.Now);
        Assert.True(Gone("passwordlistsacl", "passwordlistaclid", ghost));
        Assert.Equal(1, service.Count("passwordlistsacl WHERE passwordlistid = $1", folder));
    }

    [Fact]
    public void ExpiredUserAccountsAreDisabled()
    {
        string user = "SECURITY\\old" + Tag;
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, enabled, accountexpirydate) VALUES ($1, 'Old', 'Account', true, $2)", user, MinutesAgo(60));
        Assert.True(Service.Within(20, () => service.Count("useraccounts WHERE userid = $1 AND enabled = false", user) == 1));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'User Account Disabled' AND strpos(description, $1) > 0", user));
    }

    [Fact]
    public void TimeBasedAccessToPasswordListsIsRemoved()
    {
        int list = Insert("INSERT INTO passwordlists (passwordlist) VALUES ($1) RETURNING passwordlistid", "Timed " + Tag);
        int acl = Insert("INSERT INTO passwordlistsacl (passwordlistid, permissions, userid, accessexpiresat) VALUES ($1, 'V', 'SECURITY\\timed', $2) RETURNING passwordlistaclid", list, MinutesAgo(1));
        Assert.True(Gone("passwordlistsacl", "passwordlistaclid", acl));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Access Removed' AND passwordlistid = $1", list));
    }

    [Fact]
    public void TimeBasedAccessToPasswordsIsRemoved()
    {
        int list = Insert("INSERT INTO passwordlists (passwordlist) VALUES ($1) RETURNING passwordlistid", "Timed " + Tag);
        int password = Insert("INSERT INTO passwords (passwordlistid, title) VALUES ($1, 'Timed') RETURNING passwordid", list);
        int acl = Insert("INSERT INTO passwordsacl (passwordid, permissions, userid, accessexpiresat) VALUES ($1, 'V', 'SECURITY\\timed', $2) RETURNING passwordaclid", password, MinutesAgo(1));
        Assert.True(Gone("passwordsacl", "passwordaclid", acl));
        Assert.Equal(1, service.Count("auditing WHERE activity = 'Access Removed' AND passwordid = $1", password));
    }

    [Fact]
    public void ScheduledReportsAreMailedToTheirOwner()
    {
        string owner = "SECURITY\\owner" + Tag, address = $"owner{Tag}@security.test";
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Report', 'Owner', $2, true)", owner, address);
        Service.Within(15, () => DateTime.Now.Second < 50);   // due in the minute it is added in
        service.Exec("INSERT INTO scheduledreports (reportname, reporttype, userid, filename, interval, reporthour, reportminute) VALUES ($1, 11, $2, 'users', 'D', $3, $4)",
                     "Users " + Tag, owner, DateTime.Now.Hour, DateTime.Now.Minute);
        Assert.True(Service.Within(20, () => service.Mails().Any(m => m.Contains("To: " + address) && m.Contains("Subject: Users " + Tag) && m.Contains("users.csv") && m.Contains(owner))));
    }

    [Fact]
    public void HostsOfflineTooLongAreDeletedAtTheSixHourlyRun()
    {
        int gone = Insert("INSERT INTO hosts (hostname, unmanaged, lastonline) VALUES ($1, false, $2) RETURNING hostid", "gone-" + Tag, DateTime.Now.AddDays(-30));
        int recent = Insert("INSERT INTO hosts (hostname, unmanaged, lastonline) VALUES ($1, false, $2) RETURNING hostid", "recent-" + Tag, DateTime.Now.AddDays(-1));
        var run = service.Run(new TimeSpan(12, 0, 0));
        try { Assert.True(Gone("hosts", "hostid", gone)); }
        finally { service.Stop(run); }
        Assert.Equal(1, service.Count("hosts WHERE hostid = $1", recent));
    }

    [Fact]
    public void OldDebugDataIsDeletedAtTwoPm()
    {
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
        service.Exec("INSERT INTO operatingsystems (operatingsystem, heartbeatstarthour, heartbeatendhour) VALUES ($1, 2, 5)", "OS " + Tag);
        int host = Insert("INSERT INTO hosts (hostname, operatingsystem) VALUES ($1, $2) RETURNING hostid", "hb-" + Tag, "OS " + Tag);
        int password = Insert("INSERT INTO passwords (title, heartbeatenabled, heartbeatschedule, hostid) VALUES ('Heartbeat', true, '', $1) RETURNING passwordid", host);
        var run = service.Run(new TimeSpan(12, 30, 0));
        string schedule() => service.Exec("SELECT heartbeatschedule FROM passwords WHERE passwordid = $1", password).ToString();
        try { Assert.True(Service.Within(20, () => schedule() != "")); }
        finally { service.Stop(run); }
        Assert.InRange(int.Parse(schedule().Split(':')[0]), 2, 4);
    }

    [Fact]
    public void TheDatabaseIsBackedUpToTheBackupPathAtTheStartTime()
    {
        Assert.True(Service.Within(90, () => Directory.Exists(service.BackupDir) && Directory.GetFiles(service.BackupDir, "*.bak").Length > 0));
        Assert.True(service.Count("auditing WHERE activity = 'Backup Performed'") > 0);
    }

    [Fact]
    public void AuditRecordsAreSentToSyslog()
    {
        string text = "syslog check " + Tag;
        service.Exec("INSERT INTO auditing (activity, description, auditdate) VALUES ('Syslog Test', $1, $2)", text, DateTime.Now);
        Assert.True(Service.Within(20, () => File.Exists(service.SyslogFile) && File.ReadAllText(service.SyslogFile).Contains("Syslog Test - " + text)));
    }

    [Fact]
    public void AdSecurityGroupMembershipFollowsTheDirectory()
    {
        if (service.Count("addomains WHERE fqdn = '127.0.0.1'") == 0)
            service.Exec("INSERT INTO addomains (addomainnetbios, addomainldap, fqdn) VALUES ('SECURITY', 'DC=security,DC=test', '127.0.0.1')");
        int group = Insert("INSERT INTO securitygroups (securitygroupname, adsecuritygroup) VALUES ('Sync Testers', true) RETURNING securitygroupid");
        service.Exec("INSERT INTO securitygroupsmembership (securitygroupid, userid) VALUES ($1, 'SECURITY\\stale'), ($1, 'SECURITY\\jdoe')", group);
        Assert.True(Service.Within(20, () => service.Count("securitygroupsmembership WHERE securitygroupid = $1 AND userid IN ('SECURITY\\jdoe', 'SECURITY\\asmith')", group) == 2
                                              && service.Count("securitygroupsmembership WHERE securitygroupid = $1", group) == 2));
        Assert.Equal("asmith@security.test", service.Exec("SELECT emailaddress FROM useraccounts WHERE userid = 'SECURITY\\asmith'").ToString());
    }

    [Fact]
    public void ExcessiveActivityIsReportedToTheSecurityAdministrators()
    {
        string admin = "SECURITY\\admin" + Tag, address = $"admin{Tag}@security.test", greedy = "SECURITY\\greedy" + Tag;
        service.Exec("INSERT INTO useraccounts (userid, firstname, surname, emailaddress, enabled) VALUES ($1, 'Security', 'Admin', $2, true)", admin, address);
        service.Exec("INSERT INTO securityadmins (userid) VALUES ($1)", admin);
        for (int i = 0; i < 3; i++) service.Exec("INSERT INTO auditing (activity, userid, auditdate) VALUES ('Password Viewed', $1, $2)", greedy, DateTime.Now);
        Assert.True(Service.Within(20, () => service.Mails().Any(m => m.Contains(address) && m.Contains("Subject: Excessive Activity Report") && m.Contains(greedy))));
    }
}
