// The tasks the timer handlers call, whose bodies the given files do not hold.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Mail;
using System.Net.Sockets;
using System.Text;

namespace PasswordstateService
{
  public partial class PasswordstateService
  {
    /// <summary>
    /// Maps a UserID to the time that user was last reported. It is kept only in memory, so it
    /// starts empty after a restart and gains one entry per reported user.
    /// </summary>
    private readonly Dictionary<string, DateTime> excessiveReported = new Dictionary<string, DateTime>();

    // Sends each queued e-mail with its template's subject and body, and the copy to the
    // template's generic mailboxes; a row is dropped once sent (or when it cannot be sent at all).
    public void SendAllQueuedEmails()
    {
      // The enabled templates are read once per call, not once per e-mail.
      DataTable templates = Query("SELECT Category, EmailSubject, EmailBody, GenericMailboxes FROM [EmailTemplates] WHERE (Enabled = 1)");
      // The outer joins keep an e-mail whose recipient account or list is gone, with empty
      // surname, culture and tree path. Ordering by EmailID sends the oldest first.
      DataTable emails = Query("SELECT QueuedEmail.EmailID, QueuedEmail.Category, QueuedEmail.ToEmailAddress, QueuedEmail.ToFirstName, ISNULL(UserAccounts.Surname, '') AS ToSurname, QueuedEmail.ToUserID, " +
        "ISNULL(UserAccounts.CultureInfo, '') AS UserCultureInfo, QueuedEmail.FromFirstName, QueuedEmail.FromSurname, QueuedEmail.PasswordList, QueuedEmail.PasswordTitle, QueuedEmail.PermissionType, " +
        "QueuedEmail.AccessExpiresAt, QueuedEmail.AccessExpiresOnPasswordChange, QueuedEmail.AdditionalBodyText, ISNULL(QueuedEmail.PasswordListID, 0) AS PasswordListID, ISNULL(QueuedEmail.PasswordID, 0) AS PasswordID, " +
        "ISNULL(PasswordLists.TreePath, '') AS TreePath FROM [QueuedEmail] LEFT OUTER JOIN [UserAccounts] ON UserAccounts.UserID = QueuedEmail.ToUserID " +
        "LEFT OUTER JOIN [PasswordLists] ON PasswordLists.PasswordListID = QueuedEmail.PasswordListID ORDER BY QueuedEmail.EmailID");
      // These columns are added so each row can carry its template's subject, body and generic
      // mailboxes to the senders.
      foreach (string column in new[] { "EmailSubject", "EmailBody", "GenericMailboxes" }) emails.Columns.Add(column);
      // One context is shared by every row. The generic mailbox copy below takes
      // context.RecipientAddress after SendPasswordEmail has run with it.
      var context = new PasswordEmailContext(null) { Service = this };
      foreach (DataRow row in emails.Rows)
      {
        var filter = new CategoryFilter(null) { CategoryName = row["Category"].ToString() };
        // This is the first enabled template whose row passes filter.MatchesCategory for this
        // e-mail's category. When there is none, nothing is sent and the row is still deleted
        // below.
        DataRow template = templates.AsEnumerable().FirstOrDefault(filter.MatchesCategory);
        try
        {
          if (template != null)
          {
            foreach (string column in new[] { "EmailSubject", "EmailBody", "GenericMailboxes" }) row[column] = template[column].ToString();
            // Set before the send, so it holds this recipient's value while the row is sent. It
            // keeps that value after the loop.
            UserCultureInfo = row["UserCultureInfo"].ToString();
            new PasswordEmailSender(null) { EmailRow = row, EmailContext = context }.SendPasswordEmail();
            // The copy goes out only when the template lists generic mailboxes; the recipient
            // address is HTML-encoded into it.
            if (row["GenericMailboxes"].ToString().Trim() != "")
              new RecipientNotificationSender(null) { NotificationRow = row, NotificationContext = new RecipientNotificationContext(null) { RecipientList = WebUtility.HtmlEncode(context.RecipientAddress), Service = this } }.SendRecipientNotification();
          }
        }
        catch (SmtpException ex) { LogError("SendAllQueuedEmails", ex); return; }   // kept for the next tick
        catch (Exception ex) { LogError("SendAllQueuedEmails", ex); }
        // Reached after a send, when no template was found, or after any error other than
        // SmtpException. An SmtpException returns above, leaving this row and every later one
        // queued.
        Execute("DELETE FROM [QueuedEmail] WHERE (EmailID = @p0)", row["EmailID"]);
      }
    }

    public void QueryExpiringUserAccounts()
    {
      // Accounts with a NULL AccountExpiryDate never match, since the comparison is not true for
      // NULL.
      foreach (DataRow r in Query("SELECT UserID, FirstName, Surname FROM [UserAccounts] WHERE (Enabled = 1) AND (AccountExpiryDate <= GETDATE())").Rows)
      {
        // Each account is disabled first and then audited.
        Execute("UPDATE [UserAccounts] SET Enabled = 0 WHERE (UserID = @p0)", r["UserID"]);
        AddAuditing("User Account Disabled", "The user account '" + r["UserID"] + "' (" + r["FirstName"] + " " + r["Surname"] + ") has expired and was disabled.", 0, 0, "");
      }
    }

    /// <summary>
    /// Both entry points share RemoveExpiredAccess; the flag chooses list permissions or
    /// single-password permissions.
    /// </summary>
    public void RemoveTimeBasedAccessToPasswordList() => RemoveExpiredAccess(false);

    public void RemoveTimeBasedAccessToPasswords() => RemoveExpiredAccess(true);

    // Removes permissions whose AccessExpiresAt has passed, audits it and tells the user.
    private void RemoveExpiredAccess(bool passwords)
    {
      // The list variant selects 0 and '' for PasswordID and Title, so both variants give the same
      // columns to the loop below.
      string sql = passwords
        ? "SELECT ACL.PasswordACLID AS ACLID, Passwords.PasswordListID, PasswordLists.PasswordList, Passwords.PasswordID, Passwords.Title, "
        : "SELECT ACL.PasswordListACLID AS ACLID, PasswordLists.PasswordListID, PasswordLists.PasswordList, 0 AS PasswordID, '' AS Title, ";
      sql += "ISNULL(ACL.UserID, '') AS UserID, ISNULL(SecurityGroups.SecurityGroupName, '') AS SecurityGroupName, ISNULL(UserAccounts.EmailAddress, '') AS EmailAddress, ISNULL(UserAccounts.FirstName, '') AS FirstName ";
      sql += passwords
        ? "FROM [PasswordsACL] ACL INNER JOIN [Passwords] ON Passwords.PasswordID = ACL.PasswordID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
        : "FROM [PasswordListsACL] ACL INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = ACL.PasswordListID ";
      // An ACL entry names either a user or a security group; the outer joins fill in the group
      // name or the user's e-mail and first name, with '' for the other.
      sql += "LEFT OUTER JOIN [UserAccounts] ON UserAccounts.UserID = ACL.UserID LEFT OUTER JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = ACL.SecurityGroupID WHERE (ACL.AccessExpiresAt <= GETDATE())";
      foreach (DataRow r in Query(sql).Rows)
      {
        // The permission is deleted before it is audited and mailed, so a failure later in the row
        // cannot leave the expired access in place.
        Execute(passwords ? "DELETE FROM [PasswordsACL] WHERE (PasswordACLID = @p0)" : "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = @p0)", r["ACLID"]);
        // An empty UserID means the entry was granted to a security group.
        string who = r["UserID"].ToString() != "" ? "user '" + r["UserID"] + "'" : "security group '" + r["SecurityGroupName"] + "'";
        string what = passwords ? "the password '" + r["Title"] + "' in the Password List '" + r["PasswordList"] + "'" : "the Password List '" + r["PasswordList"] + "'";
        AddAuditing("Access Removed", "Time based access to " + what + " expired and was removed for " + who + ".", Convert.ToInt32(r["PasswordListID"]), Convert.ToInt32(r["PasswordID"]), "");
        // Only a direct user grant is mailed; members of a group are not told. QueueEmail may
        // still drop the e-mail, for example when the template is disabled.
        if (r["UserID"].ToString() != "")
          QueueEmail(passwords ? "Access to Password Removed" : "Access to Password List Removed", r["UserID"].ToString(), r["EmailAddress"].ToString(), r["FirstName"].ToString(),
            r["PasswordList"].ToString(), r["Title"].ToString(), "", "", "", "", r["PasswordListID"].ToString(), passwords ? r["PasswordID"].ToString() : "");
      }
    }

    // Mails the security administrators about each user with at least ExcessiveEvents password
    // accesses in the last ExcessiveMinutes, once per such period.
    public void SendExcessiveActivityReport()
    {
      // If either setting is 0 or below, the report is off.
      if (ExcessiveEvents <= 0 || ExcessiveMinutes <= 0) return;
      // @p0 is minus the period, so ExcessiveMinutes 15 looks back 15 minutes. With
      // ExcessiveEvents 20, a user with 25 matching audit records in that window is returned.
      DataTable users = Query("SELECT UserID, COUNT(AuditID) AS Events FROM [Auditing] WHERE (Activity IN ('Password Viewed', 'Password Retrieved', 'Password Copied To Clipboard', 'Document Viewed')) " +
        "AND (AuditDate >= DATEADD(minute, @p0, GETDATE())) AND (UserID <> '') GROUP BY UserID HAVING COUNT(AuditID) >= @p1", -ExcessiveMinutes, ExcessiveEvents);
      foreach (DataRow r in users.Rows)
      {
        string user = r["UserID"].ToString();
        // Skips a user reported within the last ExcessiveMinutes: if reported at 10:00 with 15
        // minutes, the user can be reported again from 10:15.
        if (excessiveReported.TryGetValue(user, out DateTime last) && last > DateTime.Now.AddMinutes(-ExcessiveMinutes)) continue;
        // The time is recorded before the mail is sent, so a failed send still counts as a report.
        excessiveReported[user] = DateTime.Now;
        // The security administrators' addresses are read once per reported user and joined with
        // ';', which SendMail splits again.
        string admins = string.Join(";", Query("SELECT DISTINCT UserAccounts.EmailAddress FROM [SecurityAdmins] INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityAdmins.UserID WHERE (UserAccounts.EmailAddress <> '')")
          .AsEnumerable().Select(a => a[0].ToString()));
        SendMail(admins, "Excessive Activity Report", WebUtility.HtmlEncode("The user '" + user + "' accessed passwords " + r["Events"] + " times in the last " + ExcessiveMinutes + " minutes."));
      }
    }

    // Deletes hosts that have been offline for longer than the days set for managed or unmanaged hosts.
    public void ProcessHostsOffline()
    {
      // 0 selects managed hosts and 1 unmanaged hosts, each with its own day limit.
      foreach (int unmanaged in new[] { 0, 1 })
      {
        int days = unmanaged == 0 ? ManagedHostOfflineDays : UnmanagedHostOfflineDays;
        // A limit of 0 or less turns deletion off for that kind of host.
        if (days <= 0) continue;
        // @p1 is minus the days, e.g. 30 selects hosts last online more than 30 days ago. A NULL
        // LastOnline never matches.
        foreach (DataRow r in Query("SELECT HostID, HostName FROM [Hosts] WHERE (Unmanaged = @p0) AND (LastOnline < DATEADD(day, @p1, GETDATE()))", unmanaged, -days).Rows)
        {
          Execute("DELETE FROM [Hosts] WHERE (HostID = @p0)", r["HostID"]);
          AddAuditing("Host Deleted", "The host '" + r["HostName"] + "' was deleted as it has been offline for more than " + days + " days.", 0, 0, "");
        }
      }
    }

    public void DeleteOldDebugInfoData()
    {
      // The 30-day retention is fixed and does not come from the settings.
      Execute("DELETE FROM [DebugInfo] WHERE (DebugDateTime < DATEADD(day, -30, GETDATE()))");
    }

    // Gives each heartbeat-enabled password without a schedule, or with one outside its host's
    // operating system window, a new random time in that window.
    public void CheckIfHeartbeatScheduleNeedsUpdating()
    {
      // A password with no host, or a host with no operating system, gets '' as its operating
      // system.
      foreach (DataRow r in Query("SELECT Passwords.PasswordID, ISNULL(Passwords.HeartbeatSchedule, '') AS HeartbeatSchedule, ISNULL(Hosts.OperatingSystem, '') AS OperatingSystem " +
        "FROM [Passwords] LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID WHERE (Passwords.HeartbeatEnabled = 1)").Rows)
      {
        int start = 0, end = 0;
        // When no row matches, start and end stay 0, which means the whole day. When several rows
        // match, the last one read wins.
        foreach (DataRow w in Query("SELECT HeartbeatStartHour, HeartbeatEndHour FROM [OperatingSystems] WHERE (OperatingSystem = @p0)", r["OperatingSystem"]).Rows)
        { start = Convert.ToInt32(w["HeartbeatStartHour"]); end = Convert.ToInt32(w["HeartbeatEndHour"]); }
        string[] time = r["HeartbeatSchedule"].ToString().Split(':');
        // The schedule is kept when it has two parts, its hour parses and the hour lies in the
        // window. A window with start above end wraps midnight: 22 to 6 accepts hours 22 and 23
        // and hours 0 to 5. The minute part is not checked.
        if (time.Length == 2 && int.TryParse(time[0], out int h) && (start == 0 && end == 0 || (start > end ? h >= start || h < end : h >= start && h < end))) continue;
        Execute("UPDATE [Passwords] SET HeartbeatSchedule = @p0 WHERE (PasswordID = @p1)", GenerateRandomHeartbeatTime(start, end), r["PasswordID"]);
      }
    }

    // As the API's GenerateRandomHeartbeatTime, for the window already read.
    private static string GenerateRandomHeartbeatTime(int start, int end)
    {
      var rnd = new Random();
      // For a 9 to 17 window this picks 9 to 17. For a 22 to 6 window it picks 22 to 23 or 0 to 6,
      // each branch with even chance. For 0 and 0 it picks 0 to 23.
      int hours = start == 0 && end == 0 ? rnd.Next(0, 24) : start > end ? (rnd.Next(0, 2) == 0 ? rnd.Next(start, 24) : rnd.Next(0, end + 1)) : rnd.Next(start, end + 1);
      int minutes = rnd.Next(0, 60);
      // The end hour itself is moved back one hour, so 9 to 17 yields 9 to 16. With 0 and 0
      // nothing moves, since end equals start.
      if (hours == end && end != start) hours = hours == 0 ? 23 : hours - 1;
      // Parts are not zero-padded, so 9 hours 5 minutes gives "9:5".
      return hours + ":" + minutes;
    }

    // Backs the database up through the database server into the backup path.
    public void PeformBackup()
    {
      // The database named by the connection string's Initial Catalog is the one backed up.
      string database = new SqlConnectionStringBuilder(strDBConnectionString).InitialCatalog;
      // The folder is created on the machine running this service, while BACKUP TO DISK writes the
      // file as the database server sees the path.
      Directory.CreateDirectory(BackupFilePath);
      string file = Path.Combine(BackupFilePath, database + "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss") + ".bak");
      // The name is bracketed with any ']' doubled, and the path is passed as a parameter. The
      // timestamp to the second keeps each file distinct, so WITH INIT starts a fresh file.
      Execute("BACKUP DATABASE [" + database.Replace("]", "]]") + "] TO DISK = @p0 WITH INIT", file);
      AddAuditing("Backup Performed", "A backup of the database was written to '" + file + "'.", 0, 0, "");
    }

    // Sends the audit records not sent yet to the syslog server (host[:port], UDP, RFC 3164).
    public void SendPendingSysLogEvents()
    {
      string[] server = strSyslogServer.Split(':');
      // An entry such as "host:1514" gives port 1514; without a port, 514 is used.
      int port = server.Length > 1 ? int.Parse(server[1]) : 514;
      // At most 500 unsent records are taken per call, oldest first; the rest wait for later
      // calls.
      using (var udp = new UdpClient())
        foreach (DataRow r in Query("SELECT TOP 500 AuditID, AuditDate, Activity, Description, ISNULL(UserID, '') AS UserID FROM [Auditing] WHERE (SyslogSent = 0) ORDER BY AuditID").Rows)
        {
          // The invariant culture keeps month names in English whatever the server's culture is.
          string message = "<110>" + Convert.ToDateTime(r["AuditDate"]).ToString("MMM dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + " " + Dns.GetHostName() + " " + ServiceName + ": " +
            r["Activity"] + " - " + r["Description"] + (r["UserID"].ToString() != "" ? " (" + r["UserID"] + ")" : "");
          byte[] bytes = Encoding.UTF8.GetBytes(message);
          udp.Send(bytes, bytes.Length, server[0], port);
          // Each record is marked as soon as its datagram is handed to UDP. UDP gives no delivery
          // confirmation, and an error stops the loop with earlier records already marked.
          Execute("UPDATE [Auditing] SET SyslogSent = 1 WHERE (AuditID = @p0)", r["AuditID"]);
        }
    }

    // The kinds of report the report page (039) offers, over the tables the code uses. Every query
    // takes the report's settings: @p0 its owner, @p1 the expiring period in days, @p2 1 to include
    // expired passwords, @p3 minus the auditing period in minutes (0: all records), @p4 the
    // activities, @p5 the platform (-1: all), @p6 the password list (0: all).
    private const string OwnersLists = "(SELECT PasswordListID FROM [PasswordListsACL] WHERE (UserID = @p0) OR (SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = @p0)))";
    private const string PasswordColumns = "SELECT PasswordLists.TreePath, PasswordLists.PasswordList, Passwords.Title, Passwords.UserName";
    /// <summary>
    /// The join of each password with its list, shared by the password reports.
    /// </summary>
    private const string FromPasswords = " FROM [Passwords] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID ";
    /// <summary>
    /// Used by the reports limited to passwords that are not deleted and not in a private list.
    /// </summary>
    private const string SharedPasswords = " WHERE (Passwords.Deleted = 0) AND (PasswordLists.PrivatePasswordList = 0)";
    private const string ByPassword = " ORDER BY PasswordLists.TreePath, PasswordLists.PasswordList, Passwords.Title";
    private const string Expiring = PasswordColumns + ", Passwords.ExpiryDate" + FromPasswords + "WHERE (Passwords.Deleted = 0) AND (Passwords.ExpiryDate <= DATEADD(day, @p1, GETDATE())) " +
      "AND (@p2 = 1 OR Passwords.ExpiryDate >= GETDATE()) AND (Passwords.PasswordListID IN " + OwnersLists + ") ORDER BY Passwords.ExpiryDate";
    private const string Audits = "SELECT AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID FROM [Auditing] WHERE (@p3 = 0 OR AuditDate >= DATEADD(minute, @p3, GETDATE())) " +
      "AND (@p4 IN ('', 'All Activities') OR CHARINDEX(',' + Activity + ',', ',' + @p4 + ',') > 0) AND (@p5 = -1 OR Platform = @p5) AND (@p6 = 0 OR PasswordListID = @p6)";
    // P: the permissions of lists (PasswordID 0) and of single passwords, or the security administrators;
    // each one given to a user account, or to a security group and so to each of its members.
    private const string Permissions = "(SELECT PasswordListID, 0 AS PasswordID, Permissions, UserID, SecurityGroupID FROM [PasswordListsACL] UNION ALL SELECT Passwords.PasswordListID, PasswordsACL.PasswordID, PasswordsACL.Permissions, " +
      "PasswordsACL.UserID, PasswordsACL.SecurityGroupID FROM [PasswordsACL] INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID) P ";
    /// <summary>
    /// Adds the group's name when a permission was given to a security group; it is NULL for a
    /// grant to a user account.
    /// </summary>
    private const string GroupName = "LEFT OUTER JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = P.SecurityGroupID ";
    /// <summary>
    /// Expands a group grant into one row per member. The inner join drops any grant whose user has
    /// no account.
    /// </summary>
    private const string Members = "LEFT OUTER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = P.SecurityGroupID INNER JOIN [UserAccounts] ON UserAccounts.UserID = ISNULL(P.UserID, SecurityGroupsMembership.UserID) ";

    /// <summary>
    /// Keyed by the ReportType column's text. Every query receives all seven parameters, whether or
    /// not it uses them.
    /// </summary>
    private static readonly Dictionary<string, string> ReportQueries = new Dictionary<string, string>
    {
      ["0"] = Expiring,
      ["13"] = Expiring,   // the other general users' kind, which the page describes no further
      ["1"] = Audits + " AND (PasswordListID IN " + OwnersLists + ") ORDER BY AuditDate",
      ["2"] = Audits + " ORDER BY AuditDate",
      ["3"] = "SELECT AuditDate, UserID, Activity, Description FROM [Auditing] WHERE (PasswordID IS NULL) AND (PasswordListID IS NULL) ORDER BY AuditDate",
      ["4"] = "SELECT AuditDate, UserID, Activity, Description, PasswordListID, PasswordID FROM [Auditing] WHERE ((PasswordID IS NOT NULL) OR (PasswordListID IS NOT NULL)) ORDER BY AuditDate",
      ["5"] = "SELECT PasswordLists.TreePath, PasswordLists.PasswordList, ISNULL(Passwords.Title, '') AS Title, ISNULL(P.UserID, '') AS UserID, ISNULL(SecurityGroups.SecurityGroupName, '') AS SecurityGroupName, P.Permissions FROM " + Permissions +
              "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = P.PasswordListID LEFT OUTER JOIN [Passwords] ON Passwords.PasswordID = P.PasswordID " + GroupName + "ORDER BY PasswordLists.TreePath, PasswordLists.PasswordList, Title",
      ["6"] = PasswordColumns + ", ISNULL(Passwords.LinkID, 0) AS LinkedPassword, Passwords.PasswordID, Passwords.Password" + FromPasswords + "WHERE (Passwords.Deleted = 0)" + ByPassword,
      ["7"] = PasswordColumns + ", (SELECT MAX(AuditDate) FROM [Auditing] WHERE Auditing.PasswordID = Passwords.PasswordID) AS LastActivity" + FromPasswords + SharedPasswords + " ORDER BY LastActivity",
      ["8"] = PasswordColumns + ", UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, P.Permissions, ISNULL(SecurityGroups.SecurityGroupName, '') AS SecurityGroupName" + FromPasswords + "INNER JOIN " + Permissions +
              "ON (P.PasswordID = Passwords.PasswordID) OR (P.PasswordID = 0 AND P.PasswordListID = Passwords.PasswordListID) " + GroupName + Members + SharedPasswords + ByPassword + ", UserAccounts.UserID",
      ["9"] = PasswordColumns + ", PasswordStrengthPolicies.PolicyName, PasswordStrengthPolicies.PasswordStrengthCompliance, Passwords.PasswordID, Passwords.Password, PasswordStrengthPolicies.CalculationWeightings, PasswordStrengthPolicies.PreferredPasswordLength, " +
              "PasswordStrengthPolicies.MinimumLowerCaseCharacters, PasswordStrengthPolicies.MinimumNumericCharacters, PasswordStrengthPolicies.MinimumSymbolCharacters, PasswordStrengthPolicies.MinimumUpperCaseCharacters, PasswordStrengthPolicies.RequiresUpperAndLowerCase" +
              FromPasswords + "INNER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID WHERE (Passwords.Deleted = 0)" + ByPassword,
      ["10"] = "SELECT SecurityGroups.SecurityGroupName, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [SecurityGroups] INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = SecurityGroups.SecurityGroupID " +
               "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID ORDER BY SecurityGroups.SecurityGroupName, UserAccounts.UserID",
      ["11"] = "SELECT UserID, FirstName, Surname, EmailAddress, Enabled FROM [UserAccounts] ORDER BY UserID",
      ["12"] = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, ISNULL(SecurityGroups.SecurityGroupName, '') AS SecurityGroupName, P.Role_SecurityGroups, P.Role_PasswordLists, P.Role_Auditing, P.Role_Reporting, " +
               "P.Role_SystemSettings, P.Role_UserAccounts, P.Role_EmailTemplates FROM [SecurityAdmins] P " + GroupName + Members + "ORDER BY UserAccounts.UserID",
      ["14"] = PasswordColumns + ", Passwords.LastUpdated" + FromPasswords + SharedPasswords + ByPassword,
    };

    // Runs each scheduled report due this minute (at its time, and with RepeatReport every
    // RepeatReportHour:RepeatReportMinute after it that day) and mails it to its owner and CC
    // addresses, as a CSV attachment when it has a file name, else as a table in the body.
    public void QueryScheduledReports()
    {
      // Read once, so every report in this pass is tested against the same minute.
      DateTime now = DateTime.Now;
      foreach (DataRow r in Query("SELECT ScheduledReports.*, ISNULL(UserAccounts.EmailAddress, '') AS OwnerEmailAddress FROM [ScheduledReports] LEFT OUTER JOIN [UserAccounts] ON UserAccounts.UserID = ScheduledReports.UserID").Rows)
      {
        int I(string c) => r[c] == DBNull.Value ? 0 : Convert.ToInt32(r[c]);
        bool B(string c) => r[c] != DBNull.Value && Convert.ToBoolean(r[c]);
        string interval = r["Interval"].ToString(), kind = r["ReportType"].ToString();
        DateTime? last = r["LastRun"] == DBNull.Value ? (DateTime?)null : Convert.ToDateTime(r["LastRun"]);
        // Minutes since midnight. For example, ReportHour 9 and ReportMinute 30 give 570, and a
        // repeat of 2 hours gives 120, so at 11:30 at is 690 and 690 - 570 = 120 is divisible by
        // 120, which makes the report due.
        int start = I("ReportHour") * 60 + I("ReportMinute"), at = now.Hour * 60 + now.Minute, every = I("RepeatReportHour") * 60 + I("RepeatReportMinute");
        // "O" runs only while LastRun is NULL. "W" needs DayOfWeek to equal today's English day
        // name, ignoring case, and "M" needs DayOfMonth to equal today's day number. A LastRun in
        // the current minute blocks a second run when ticks are shorter than a minute.
        bool due = (at == start || B("RepeatReport") && every > 0 && at > start && (at - start) % every == 0)
          && (interval == "D" || interval == "O" && last == null || interval == "W" && string.Equals(r["DayOfWeek"].ToString(), now.DayOfWeek.ToString(), StringComparison.OrdinalIgnoreCase)
              || interval == "M" && r["DayOfMonth"].ToString() == now.Day.ToString())
          && !(last.HasValue && last.Value.ToString("yyyyMMddHHmm") == now.ToString("yyyyMMddHHmm"));
        if (!due) continue;
        // LastRun is set before the query and the mail, so a report that then fails is not retried
        // this minute, and an "O" report never runs again.
        Execute("UPDATE [ScheduledReports] SET LastRun = @p0 WHERE (ReportID = @p1)", now, r["ReportID"]);
        if (!ReportQueries.TryGetValue(kind, out string sql))
        {
          EventLog.WriteEntry("The scheduled report '" + r["ReportName"] + "' is of a type (" + kind + ") this service does not produce.", System.Diagnostics.EventLogEntryType.Warning);
          continue;
        }
        // @p3 is minus the total minutes: 1 day and 2 hours give -(1440 + 120) = -1560, and all
        // zero gives 0, which means all records. An AuditingPlatform that does not parse gives -1,
        // all platforms.
        DataTable data = Query(sql, r["UserID"].ToString(), I("ExpiringPasswordsPeriod"), B("QueryExpiredPasswords") ? 1 : 0, -(I("AuditingQueryLastDays") * 1440 + I("AuditingQueryLastHours") * 60 + I("AuditingQueryLastMins")),
          r["AuditingActivity"].ToString(), int.TryParse(r["AuditingPlatform"].ToString(), out int platform) ? platform : -1, I("AuditingPasswordListID"));
        // Only the reuse (6) and strength (9) kinds are post-processed; RatePasswords also removes
        // their PasswordID and Password columns.
        if (kind == "6" || kind == "9") RatePasswords(kind == "6", data);
        // An empty result is skipped only when asked. LastRun was already updated.
        if (data.Rows.Count == 0 && B("DoNotSendEmailNoResults")) continue;
        var text = new StringBuilder();
        string fileName = r["FileName"].ToString();
        if (fileName != "")
        {
          // A header line of column names, then one line per row, with every field quoted by Csv.
          text.AppendLine(string.Join(",", data.Columns.Cast<DataColumn>().Select(c => Csv(c.ColumnName))));
          foreach (DataRow d in data.Rows) text.AppendLine(string.Join(",", d.ItemArray.Select(v => Csv(v.ToString()))));
          // AppendDate adds an underscore and the date as yyyyMMdd before ".csv".
          if (B("AppendDate")) fileName += "_" + now.ToString("yyyyMMdd");
          var attachment = new Attachment(new MemoryStream(Encoding.UTF8.GetBytes(text.ToString())), fileName + ".csv", "text/csv");
          // The owner and CC lists are joined with ';'. An owner without an address leaves a
          // leading ';', which SendMail skips as blank.
          SendMail(r["OwnerEmailAddress"] + ";" + r["CCEmailAddresses"], r["ReportName"].ToString(), WebUtility.HtmlEncode(r["ReportName"].ToString()) + ": " + data.Rows.Count + " records attached.", attachment);
        }
        else
        {
          // Without a file name, the rows go in the HTML body as a table, with each header and
          // cell HTML-encoded.
          text.Append("<table><tr>" + string.Concat(data.Columns.Cast<DataColumn>().Select(c => "<th>" + WebUtility.HtmlEncode(c.ColumnName) + "</th>")) + "</tr>");
          foreach (DataRow d in data.Rows) text.Append("<tr>" + string.Concat(d.ItemArray.Select(v => "<td>" + WebUtility.HtmlEncode(v.ToString()) + "</td>")) + "</tr>");
          SendMail(r["OwnerEmailAddress"] + ";" + r["CCEmailAddresses"], r["ReportName"].ToString(), text.Append("</table>").ToString());
        }
      }
    }

    // The reuse and strength kinds read each password in plain text, as ExtractPasswordValue takes
    // it from its record; reuse keeps the records whose password another one has too, numbered
    // alike, and strength rates each against its list's policy. The columns from PasswordID on go.
    private void RatePasswords(bool reuse, DataTable data)
    {
      // Each row is mapped to its plain text: the Password bytes are AES-decrypted, then passed
      // with the row's PasswordID to ExtractPasswordValue.
      var plain = data.AsEnumerable().ToDictionary(d => d, d => ExtractPasswordValue("Passwords", "PasswordID", d["PasswordID"].ToString(), "Password", Passwordstate.Crypto.AES_Decrypt(d["Password"] as byte[])));
      // end is taken before any column is added. The loop at the end then removes PasswordID
      // through the last original column and keeps the added ones; for kind 6 that removes
      // PasswordID and Password.
      int first = data.Columns["PasswordID"].Ordinal, end = data.Columns.Count;
      if (reuse)
      {
        data.Columns.Add("DuplicationID", typeof(int));
        // Empty values are ignored, and only values held by more than one row get a number,
        // counted from 1 in order of first appearance. For example, a, b, a, c, b gives a 1 and b
        // 2, and the c row is dropped.
        var ids = plain.Values.Where(v => v != "").GroupBy(v => v).Where(g => g.Count() > 1).Select((g, i) => new { g.Key, ID = i + 1 }).ToDictionary(g => g.Key, g => g.ID);
        foreach (var p in plain)
          if (ids.TryGetValue(p.Value, out int id)) p.Key["DuplicationID"] = id; else p.Key.Delete();
        data.AcceptChanges();
      }
      else
      {
        data.Columns.Add("Strength", typeof(int));
        data.Columns.Add("Compliant", typeof(bool));
        foreach (var p in plain)
        {
          int I(string c) => Convert.ToInt32(p.Key[c]);
          // The policy columns are read here, before the loop at the end of the method removes
          // them.
          p.Key["Strength"] = Passwordstate.Common.GetPasswordStrength(p.Value, p.Key["CalculationWeightings"].ToString(), I("PreferredPasswordLength"), I("MinimumLowerCaseCharacters"), I("MinimumNumericCharacters"),
            I("MinimumSymbolCharacters"), I("MinimumUpperCaseCharacters"), Convert.ToBoolean(p.Key["RequiresUpperAndLowerCase"]));
          // A password is compliant when its strength reaches its policy's
          // PasswordStrengthCompliance value.
          p.Key["Compliant"] = (int)p.Key["Strength"] >= I("PasswordStrengthCompliance");
        }
      }
      // Removing from the highest ordinal down keeps the lower ordinals valid while columns go.
      for (int i = end - 1; i >= first; i--) data.Columns.RemoveAt(i);
    }

    /// <summary>
    /// Every field is quoted and inner quotes are doubled, so He said "hi" becomes "He said
    /// ""hi""".
    /// </summary>
    private static string Csv(string value) => "\"" + value.Replace("\"", "\"\"") + "\"";
  }
}
