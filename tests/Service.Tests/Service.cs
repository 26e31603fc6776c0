using System.Diagnostics;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Npgsql;
using Org.BouncyCastle.Crypto.Engines;
using Org.BouncyCastle.Crypto.Modes;
using Org.BouncyCastle.Crypto.Paddings;
using Org.BouncyCastle.Crypto.Parameters;
using Xunit;

namespace Service.Tests;

/// <summary>
/// Starts the stand-ins the service talks to (unless already running), sets the settings the tests
/// need, and starts the service with ./run.sh service, one "minute" of its schedules lasting a second.
/// Its mail goes through the SMTP stand-in's mailbox account (stubs/Smtp/accounts.txt).
/// The tests read and write the database directly in PostgreSQL, under the stand-in.
/// </summary>
public sealed class Service : IDisposable
{
    // The key that App.config's Secret1 and SystemSettings.Secret3 join to.
    private const string EncryptionKey = "a351073cd4b0187e7da613212eb7a55d2305d2386f6b88a7de73a27f64b8d5a2";
    public static readonly string Repo = FindRepo(AppContext.BaseDirectory);
    public static readonly string Logs = Environment.GetEnvironmentVariable("LOGS") ?? "/tmp/security-logs";
    public readonly string MailDir = Path.Combine(Logs, "mail"), SyslogFile = Path.Combine(Logs, "syslog.log"), BackupDir = Path.Combine(Logs, "backups");
    private readonly string connection;
    private readonly List<Process> processes = new();

    public Service()
    {
        Start("run.sh db", null).StandardOutput.ReadToEnd();
        string config = File.ReadAllText(Path.Combine(Repo, "006_PasswordstateService/src/bin/Release/006_PasswordstateService.exe.config"));
        connection = "Host=/var/run/postgresql;Username=root;Database=" + Regex.Match(config, "Initial Catalog=([^;\"]+)").Groups[1].Value.ToLowerInvariant();
        StandIn("Smtp", () => TcpUsed(25));
        StandIn("Syslog", () => { try { new UdpClient(new IPEndPoint(IPAddress.Loopback, 514)).Dispose(); return false; } catch (SocketException) { return true; } });
        StandIn("Directory", () => TcpUsed(389));
        if (Directory.Exists(BackupDir)) Directory.Delete(BackupDir, true);
        // The backup is due in the minute the service starts in.
        Exec("UPDATE systemsettings SET mailserver = '127.0.0.1', mailserverport = 25, mb_smtpaddress = 'service@security.test', syslogserver = '127.0.0.1:514', maintenancemodeuserid = NULL, " +
             "excessive_activity_report = true, excessiveevents = 3, excessiveminutes = 60, managedhostofflinedays = 7, unmanagedhostofflinedays = 7, adsyncinterval = 1, " +
             "backupsenabled = true, backupfilepath = $1, backupusername = 'backup', backuppassword = 'backup', backupstarttime = $2, " +
             "mb_sendviamb = true, mb_domainname = 'SECURITY', mb_username = 'mailer', mb_password = $3",
             BackupDir, DateTime.Now.AddSeconds(10).ToString("HH:mm"), Encrypt("Mailb0x-Pass"));
        Run(null);
    }

    public void Dispose()
    {
        foreach (var p in processes) if (!p.HasExited) p.Kill(true);
    }

    private static string FindRepo(string dir) => File.Exists(Path.Combine(dir, "run.sh")) ? dir : FindRepo(Path.GetDirectoryName(dir));

    private static bool TcpUsed(int port)
    {
        try { using var client = new TcpClient("127.0.0.1", port); return true; } catch (SocketException) { return false; }
    }

    private Process Start(string command, Dictionary<string, string> environment)
    {
        var start = new ProcessStartInfo("bash", command) { WorkingDirectory = Repo, UseShellExecute = false, RedirectStandardOutput = true };
        foreach (var e in environment ?? new()) start.Environment[e.Key] = e.Value;
        return Process.Start(start);
    }

    // Starts a program and waits for the line it prints once it is ready.
    private Process Ready(string command, string readyText, Dictionary<string, string> environment)
    {
        var p = Start(command, environment);
        processes.Add(p);
        for (string line; (line = p.StandardOutput.ReadLine()) != null;)
            if (line.Contains(readyText)) { _ = p.StandardOutput.ReadToEndAsync(); return p; }   // keep draining, or a full pipe stalls it
        throw new Exception(command + " did not start");
    }

    private void StandIn(string name, Func<bool> running)
    {
        if (!running()) Ready($"-c \"exec dotnet stubs/{name}/bin/Release/{name}.dll\"", "listening", null);
    }

    /// <summary>Starts the service; with a time of day, on a clock that reads that time now.</summary>
    public Process Run(TimeSpan? localTime)
    {
        var environment = new Dictionary<string, string> { ["TimerSeconds"] = "1" };
        if (localTime is TimeSpan time)
        {
            // A time zone file (TZif) whose offset puts the service's local time at the given time.
            // Offsets are whole minutes, so the clock reads that minute plus the seconds of the real one.
            if (DateTime.UtcNow.Second > 40) Thread.Sleep((61 - DateTime.UtcNow.Second) * 1000);
            var now = DateTime.UtcNow.TimeOfDay;
            int offset = (int)((time - new TimeSpan(now.Hours, now.Minutes, 0)).TotalSeconds % 86400);
            offset += offset > 43200 ? -86400 : offset < -43200 ? 86400 : 0;
            string file = Path.Combine(Path.GetTempPath(), $"service-tests-{offset}.tzif");
            using (var w = new BinaryWriter(File.Create(file)))
            {
                w.Write(Encoding.ASCII.GetBytes("TZif")); w.Write(new byte[16]);
                foreach (int count in new[] { 0, 0, 0, 0, 1, 4 }) w.Write(IPAddress.HostToNetworkOrder(count));
                w.Write(IPAddress.HostToNetworkOrder(offset)); w.Write((short)0); w.Write(Encoding.ASCII.GetBytes("TST\0"));
            }
            environment["TZ"] = file;
            environment["NO_BUILD"] = "1";
        }
        return Ready("run.sh service", "service started", environment);
    }

    public void Stop(Process p) { p.Kill(true); p.WaitForExit(); }

    private NpgsqlCommand Command(NpgsqlConnection c, string sql, object[] args)
    {
        var cmd = new NpgsqlCommand(sql, c);
        foreach (object a in args) cmd.Parameters.Add(new NpgsqlParameter { Value = a ?? DBNull.Value });
        return cmd;
    }

    /// <summary>Runs SQL (PostgreSQL, $1.. for the arguments) and returns the first value, if any.</summary>
    public object Exec(string sql, params object[] args)
    {
        using var c = new NpgsqlConnection(connection);
        c.Open();
        return Command(c, sql, args).ExecuteScalar();
    }

    /// <summary>AES_Encrypt of the programs: Rijndael, 256-bit key and block, CBC, PKCS7, the IV after the ciphertext.</summary>
    public static byte[] Encrypt(string text)
    {
        byte[] iv = System.Security.Cryptography.RandomNumberGenerator.GetBytes(32);
        var cipher = new PaddedBufferedBlockCipher(new CbcBlockCipher(new RijndaelEngine(256)), new Pkcs7Padding());
        cipher.Init(true, new ParametersWithIV(new KeyParameter(Convert.FromHexString(EncryptionKey)), iv));
        return cipher.DoFinal(Encoding.UTF8.GetBytes(text)).Concat(iv).ToArray();
    }

    public long Count(string sql, params object[] args) => Convert.ToInt64(Exec("SELECT COUNT(*) FROM " + sql, args));

    public static bool Within(int seconds, Func<bool> condition)
    {
        for (var until = DateTime.Now.AddSeconds(seconds); DateTime.Now < until; Thread.Sleep(250))
            if (condition()) return true;
        return condition();
    }

    /// <summary>The mails the SMTP stand-in recorded, with their base64 parts decoded.</summary>
    public IEnumerable<string> Mails() => Directory.Exists(MailDir)
        ? Directory.GetFiles(MailDir, "*.eml").Select(File.ReadAllText).Select(m => m + Regex.Replace(m, @"(?m)^[A-Za-z0-9+/=]{4,}(\r?\n[A-Za-z0-9+/=]{4,})*$",
            b => { try { return Encoding.UTF8.GetString(Convert.FromBase64String(b.Value)); } catch (FormatException) { return ""; } }))
        : Enumerable.Empty<string>();
}

[CollectionDefinition("service")]
public class ServiceCollection : ICollectionFixture<Service> { }
