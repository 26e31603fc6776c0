// The service's start, fields and shared helpers, which the given files call but do not hold.
// Under Mono it runs as a console program: Main calls OnStart and waits.
using System;
using System.Configuration;
using System.Data;
using System.Data.SqlClient;
using System.Net.Mail;
using System.Threading;
using System.Timers;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace PasswordstateService
{
  public partial class PasswordstateService
  {
    internal sealed class ReportContext { }

    // Settings: App.config, then the SystemSettings row.
    private string strDBConnectionString, PassiveNode;
    /// <summary>
    /// These defaults hold only until LoadSystemSettings sets each one from its column. A NULL
    /// string column then becomes "", which checks such as strMailServer == "" rely on.
    /// </summary>
    private string strMailServer = "", strSyslogServer = "", strSiteURL = "", strVersion = "", strMB_UserName = "", strMB_Password = "", strMB_DomainName = "", strMB_SMTPAddress = "";
    /// <summary>
    /// UserCultureInfo is shared state: SendAllQueuedEmails sets it from each queued e-mail's
    /// recipient before sending that e-mail.
    /// </summary>
    private string CultureInfo = "en-US", UserCultureInfo = "";
    private int strMailServerPort = 25;
    private bool boolMailTLS, boolMB_SendViaMB, boolFormsBasedAuthentication, boolExcessive_Activity_Report;
    private int ExcessiveEvents, ExcessiveMinutes, ManagedHostOfflineDays, UnmanagedHostOfflineDays;
    private bool BackupsEnabled;
    private string BackupFilePath = "", BackupUserName = "", BackupPassword = "", BackupStartTime = "00:00";
    /// <summary>
    /// Hours between backups; LoadSystemSettings keeps 24 when the stored value is not positive.
    /// </summary>
    private int BackupInterval = 24;
    /// <summary>
    /// Minutes between AD synchronizations; OnStart treats 0 as 1.
    /// </summary>
    private int ADSyncInterval;
    private string strADSyncSchedule = "00:00";
    private bool EnableADSyncDebug;

    // State
    private volatile bool MainenanceModeEnabled, ADSyncInProgress;
    private System.Timers.Timer Process_Timer, ScheduledReportsTimer, BackupTimer, MaintenanceModeTimer, ADSyncTimer, FolderPermissionsTimer;

    public PasswordstateService() { ServiceName = nameof(PasswordstateService); }

    /// <summary>
    /// Blocks until Ctrl+C. Setting e.Cancel keeps the process from ending at once, so OnStop can
    /// stop the timers.
    /// </summary>
    public static void Main(string[] args)
    {
      var service = new PasswordstateService();
      service.OnStart(args);
      Console.WriteLine("service started");
      var stop = new ManualResetEvent(false);
      Console.CancelKeyPress += (s, e) => { e.Cancel = true; stop.Set(); };
      stop.WaitOne();
      service.OnStop();
    }

    protected override void OnStart(string[] args)
    {
      // This must come first, because Query, used by LoadSystemSettings and by every handler,
      // opens its connections with this string.
      strDBConnectionString = ConfigurationManager.ConnectionStrings["PasswordstateConnectionString"].ConnectionString;
      // The value is lowercased, so only a missing setting or "false" in any case leaves this an
      // active node. Any other value makes AddAuditing and QueueEmail return at once.
      PassiveNode = (ConfigurationManager.AppSettings["PassiveNode"] ?? "false").ToLower();
      // One "minute" of the schedules, in milliseconds: 60 seconds unless the TimerSeconds environment
      // variable (or else the setting of that name) shortens it.
      double minute = 1000 * Conversions.ToDouble(Environment.GetEnvironmentVariable("TimerSeconds") ?? ConfigurationManager.AppSettings["TimerSeconds"] ?? "60");
      // Runs before the timers are made, because ADSyncInterval and BackupInterval set their
      // intervals.
      LoadSystemSettings();
      MaintenanceModeTimer = Every(minute, MaintenanceModeTimer_Elapsed);
      // Run once straight away and not through Guard. The maintenance state is read before the
      // other timers start, and an error here propagates out of OnStart.
      MaintenanceModeTimer_Elapsed(null, null);
      Process_Timer = Every(minute, Process_Timer_Elapsed);
      ScheduledReportsTimer = Every(minute, ScheduledReportsTimer_Elapsed);
      FolderPermissionsTimer = Every(minute, FolderPermissionsTimer_Elapsed);
      // ADSyncInterval 30 gives 30 minutes and 0 gives one minute. With skipWhileBusy false,
      // overlapping ticks all reach the handler.
      ADSyncTimer = Every(minute * (ADSyncInterval == 0 ? 1 : ADSyncInterval), ADSyncTimer_Elapsed, false);   // its handler checks ADSyncInProgress itself
      // The interval is in hours, at least one: BackupInterval 24 gives 86,400,000 ms. This timer
      // is created stopped, unlike the ones made by Every.
      BackupTimer = new System.Timers.Timer(3600000.0 * Math.Max(BackupInterval, 1)) { Enabled = false };
      BackupTimer.Elapsed += Guard(BackupTimer_Elapsed);
    }

    protected override void OnStop()
    {
      // ?. skips any timer that was never made because OnStart failed partway.
      foreach (var t in new[] { Process_Timer, ScheduledReportsTimer, BackupTimer, MaintenanceModeTimer, ADSyncTimer, FolderPermissionsTimer })
        t?.Stop();
    }

    // A tick that comes while the last one of the same timer still runs is skipped (unless
    // skipWhileBusy is false), and an error goes to the event log rather than ending the process.
    private ElapsedEventHandler Guard(ElapsedEventHandler handler, bool skipWhileBusy = true)
    {
      // There is one lock object per Guard call, so a tick is skipped only while its own timer's
      // previous tick runs, never because of another timer.
      object busy = new object();
      return (s, e) =>
      {
        // TryEnter with no timeout returns false at once if the previous tick holds the lock, so
        // this tick is dropped, not queued.
        if (skipWhileBusy && !Monitor.TryEnter(busy)) return;
        try { handler(s, e); }
        catch (Exception ex) { LogError(handler.Method.Name, ex); }
        finally { if (skipWhileBusy) Monitor.Exit(busy); }
      };
    }

    /// <summary>
    /// The timer starts at once and, because System.Timers.Timer repeats by default, fires every ms
    /// milliseconds until stopped.
    /// </summary>
    private System.Timers.Timer Every(double ms, ElapsedEventHandler handler, bool skipWhileBusy = true)
    {
      var t = new System.Timers.Timer(ms);
      t.Elapsed += Guard(handler, skipWhileBusy);
      t.Start();
      return t;
    }

    private void LogError(string where, Exception ex)
    {
      // Standard error gets the full exception with its stack trace; the event log gets only the
      // message.
      Console.Error.WriteLine(where + ": " + ex);
      EventLog.WriteEntry("An error has occurred executing '" + where + "' - " + ex.Message, System.Diagnostics.EventLogEntryType.Error);
    }

    private void LoadSystemSettings()
    {
      // Takes the first row; an empty SystemSettings table throws here, before any timer exists.
      DataRow r = Query("SELECT MailServer, MailServerPort, MailTLS, MB_DomainName, MB_UserName, MB_Password, MB_SendViaMB, MB_SMTPAddress, SiteURL, Version, CultureInfo, FormsBasedAuthentication, " +
        "SyslogServer, Excessive_Activity_Report, ExcessiveEvents, ExcessiveMinutes, ManagedHostOfflineDays, UnmanagedHostOfflineDays, BackupsEnabled, BackupFilePath, BackupUserName, BackupPassword, BackupStartTime, BackupInterval, " +
        "ADSyncInterval, ADSyncSchedule, EnableADSyncDebug FROM [SystemSettings]").Rows[0];
      string S(string c) => r[c].ToString();
      bool B(string c) => r[c] != DBNull.Value && Convert.ToBoolean(r[c]);
      int I(string c) => r[c] == DBNull.Value ? 0 : Convert.ToInt32(r[c]);
      strMailServer = S("MailServer"); strMailServerPort = I("MailServerPort"); boolMailTLS = B("MailTLS");
      strMB_DomainName = S("MB_DomainName"); strMB_UserName = S("MB_UserName"); boolMB_SendViaMB = B("MB_SendViaMB"); strMB_SMTPAddress = S("MB_SMTPAddress");
      strMB_Password = Passwordstate.Crypto.AES_Decrypt(r["MB_Password"] as byte[]);   // stored encrypted, as the other programs read it
      strSiteURL = S("SiteURL"); strVersion = S("Version"); CultureInfo = S("CultureInfo"); boolFormsBasedAuthentication = B("FormsBasedAuthentication");
      strSyslogServer = S("SyslogServer");
      boolExcessive_Activity_Report = B("Excessive_Activity_Report"); ExcessiveEvents = I("ExcessiveEvents"); ExcessiveMinutes = I("ExcessiveMinutes");
      ManagedHostOfflineDays = I("ManagedHostOfflineDays"); UnmanagedHostOfflineDays = I("UnmanagedHostOfflineDays");
      BackupsEnabled = B("BackupsEnabled"); BackupFilePath = S("BackupFilePath"); BackupUserName = S("BackupUserName"); BackupPassword = S("BackupPassword");
      // An empty start time keeps "00:00", and a BackupInterval of 0 or less keeps 24.
      if (S("BackupStartTime") != "") BackupStartTime = S("BackupStartTime");
      if (I("BackupInterval") > 0) BackupInterval = I("BackupInterval");
      // ADSyncInterval may stay 0 here; OnStart maps 0 to one minute.
      ADSyncInterval = I("ADSyncInterval"); EnableADSyncDebug = B("EnableADSyncDebug");
      if (S("ADSyncSchedule") != "") strADSyncSchedule = S("ADSyncSchedule");
    }

    // SqlClient helpers for the new SQL: @p0, @p1, ... take the arguments in order.
    private SqlCommand Command(SqlConnection c, string sql, object[] args)
    {
      var cmd = new SqlCommand(sql, c);
      // Arguments bind by position: args[0] is @p0 and args[1] is @p1. A null argument becomes
      // DBNull.Value, so it is sent as SQL NULL.
      for (int i = 0; i < args.Length; i++) cmd.Parameters.AddWithValue("@p" + i, args[i] ?? DBNull.Value);
      return cmd;
    }

    /// <summary>
    /// Each call opens and closes its own connection. The whole result is loaded into a DataTable
    /// that outlives the connection, so callers can run further commands while looping over its
    /// rows.
    /// </summary>
    private DataTable Query(string sql, params object[] args)
    {
      using (var c = new SqlConnection(strDBConnectionString))
      {
        c.Open();
        var table = new DataTable();
        using (var reader = Command(c, sql, args).ExecuteReader()) table.Load(reader);
        return table;
      }
    }

    /// <summary>
    /// Returns the affected row count. Like Query, it uses one connection per call, with no
    /// transaction spanning calls.
    /// </summary>
    private int Execute(string sql, params object[] args)
    {
      using (var c = new SqlConnection(strDBConnectionString))
      {
        c.Open();
        return Command(c, sql, args).ExecuteNonQuery();
      }
    }

    public void AddAuditing(string strActivity, string strDescription, int intPasswordListID, int intPasswordID, string HostID)
    {
      // Only an active node writes audit records.
      if (PassiveNode != "false") return;
      // The user columns are left blank and Platform is 0. Activity and description are cut to 50
      // and 1000 characters, and zero IDs or an empty HostID are stored as NULL.
      Execute("INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform, HostID) VALUES (@p0, '', '', '', @p1, @p2, '', @p3, @p4, 0, @p5)",
        DateTime.Now, Strings.Left(strActivity, 50), Strings.Left(strDescription, 1000),
        intPasswordListID == 0 ? null : (object)intPasswordListID, intPasswordID == 0 ? null : (object)intPasswordID, HostID == "" ? null : HostID);
    }

    public void AddDebugInfoData(string Category, string DebugInformation, string EventType)
    {
      // Unlike AddAuditing, this writes on a passive node too.
      Execute("INSERT INTO [DebugInfo] (DebugDateTime, Category, DebugInformation, EventType) VALUES (@p0, @p1, @p2, @p3)", DateTime.Now, Category, DebugInformation, EventType);
    }

    // As the API's QueueEmail: nothing is queued on a passive node, without an address or mail
    // server, for a disabled template, a blocked notification or a disabled user.
    public void QueueEmail(string Category, string UserID, string ToAddress, string ToFirstName, string PasswordList, string PasswordTitle, string PermissionType, string AccessExpiresAt, string AccessExpiresOnPasswordChange, string AdditionalBodyText, string PasswordListID, string PasswordID)
    {
      if (PassiveNode != "false" || ToAddress == "" || strMailServer == "") return;
      // Each check is its own query, in this order: an enabled template for the category, no
      // block, then an enabled account for UserID.
      if (Query("SELECT Category FROM [EmailTemplates] WHERE (Category = @p0) AND (Enabled = 1)", Category).Rows.Count == 0) return;
      // A block applies through a notification group granted to the user directly or to a security
      // group the user belongs to, or through a block on the user alone.
      string blocked = "SELECT NotificationID FROM [BlockedEmailNotificationGroups] WHERE (Category = @p0) AND (EmailNotificationGroupID IN " +
        "(SELECT EmailNotificationGroupsACL.EmailNotificationGroupID FROM [EmailNotificationGroupsACL] " +
        "LEFT OUTER JOIN [SecurityGroupsMembership] ON EmailNotificationGroupsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID " +
        "WHERE (EmailNotificationGroupsACL.UserID = @p1) OR (SecurityGroupsMembership.UserID = @p1))) " +
        "UNION SELECT NotificationID FROM [BlockedNotifications] WHERE (Category = @p0) AND (UserID = @p1)";
      if (Query(blocked, Category, UserID).Rows.Count != 0) return;
      if (Query("SELECT UserID FROM [UserAccounts] WHERE (UserID = @p0) AND (Enabled = 1)", UserID).Rows.Count == 0) return;
      // An empty AccessExpiresAt is stored as NULL and an empty AccessExpiresOnPasswordChange as
      // false. For "Guest Access" the additional body text is replaced by a fixed sentence, and
      // empty list or password IDs are stored as NULL.
      Execute("INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, FromFirstName, FromSurname, EmailDate, PasswordListID, PasswordID, ToUserID) " +
        "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, '', '', @p9, @p10, @p11, @p12)",
        Category, ToAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt == "" ? null : (object)Conversions.ToDate(AccessExpiresAt),
        AccessExpiresOnPasswordChange == "" ? false : Conversions.ToBoolean(AccessExpiresOnPasswordChange), PermissionType == "Guest Access" ? "(Required as you are being granted access to an individual Password)" : AdditionalBodyText,
        DateTime.Now, PasswordListID == "" ? null : (object)Conversions.ToInteger(PasswordListID), PasswordID == "" ? null : (object)Conversions.ToInteger(PasswordID), UserID);
    }

    // A message the service writes itself (reports and alerts), sent as the queued e-mails are.
    private void SendMail(string to, string subject, string body, Attachment attachment = null)
    {
      // With no mail server set, nothing is sent and no error is raised.
      if (strMailServer == "") return;
      // The timeout is 300,000 ms, five minutes per send.
      using (var smtp = new SmtpClient(strMailServer, strMailServerPort) { EnableSsl = boolMailTLS, Timeout = 300000 })
      using (var message = new MailMessage { From = new MailAddress(strMB_SMTPAddress), Subject = subject, Body = body, IsBodyHtml = true })
      {
        if (boolMB_SendViaMB)
          smtp.Credentials = new System.Net.NetworkCredential(strMB_DomainName == "" ? strMB_UserName : strMB_DomainName + "\\" + strMB_UserName, strMB_Password);
        // Addresses may be separated by ';' or ',' and blanks are skipped, so ";first, second"
        // gives two recipients.
        foreach (string address in to.Split(';', ','))
          if (address.Trim() != "") message.To.Add(address.Trim());
        if (attachment != null) message.Attachments.Add(attachment);
        // With no recipient left, nothing is sent; the attachment is disposed with the message
        // either way.
        if (message.To.Count != 0) smtp.Send(message);
      }
    }
  }
}
