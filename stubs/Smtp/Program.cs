// SMTP stand-in (stubs/Smtp): an SMTP receiver for the mail the programs send. It answers the
// plain SMTP dialogue (no TLS) and records each message as received, headers and body, with the
// login it came under, in an .eml file of the record folder. A login (AUTH LOGIN or PLAIN) must
// name a mailbox account of its own data (accounts.txt beside it) with its password; any other is
// refused. (netDumbster 3.1.1, the served fake SMTP server, drops the connection at DATA here.)
// Usage: Smtp [--port 25] [--dir FOLDER]   (default folder: $LOGS/mail, else /tmp/security-logs/mail)
using System.Net;
using System.Net.Sockets;
using System.Text;

int port = 25;
string dir = Path.Combine(Environment.GetEnvironmentVariable("LOGS") ?? "/tmp/security-logs", "mail");
for (int i = 0; i + 1 < args.Length; i += 2)
    if (args[i] == "--port") port = int.Parse(args[i + 1]);
    else if (args[i] == "--dir") dir = args[i + 1];
Directory.CreateDirectory(dir);
var accounts = File.ReadAllLines(Path.Combine(AppContext.BaseDirectory, "accounts.txt")).Where(l => l.Trim() != "" && !l.StartsWith('#'))
    .Select(l => l.Split((char[])null, StringSplitOptions.RemoveEmptyEntries)).ToDictionary(a => a[0], a => a[1]);
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SMTP stand-in listening on 127.0.0.1:{port}, recording to {dir}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() =>
    {
        try { Serve(client, dir, accounts); }
        catch (IOException e) { Console.WriteLine($"SMTP stand-in: connection lost ({e.Message})"); } // one session ends, the server goes on
    }) { IsBackground = true }.Start();
}

static void Serve(TcpClient client, string dir, Dictionary<string, string> accounts)
{
    using var _ = client;
    using var stream = client.GetStream();
    var reader = new StreamReader(stream, Encoding.UTF8);
    var writer = new StreamWriter(stream, new UTF8Encoding(false)) { NewLine = "\r\n", AutoFlush = true };
    var envelope = new StringBuilder();
    string login = "";
    writer.WriteLine("220 localhost SMTP stand-in");
    for (string line; (line = reader.ReadLine()) != null;)
    {
        string verb = line.Split(' ')[0].ToUpperInvariant();
        if (verb == "EHLO") { writer.WriteLine("250-localhost"); writer.WriteLine("250 AUTH LOGIN PLAIN"); }
        else if (verb == "AUTH")
        {
            // LOGIN asks for the name, then the password; PLAIN takes "\0name\0password", after the verb or when asked.
            string[] words = line.Split(' ');
            string Ask(string prompt) { writer.WriteLine("334 " + prompt); return Decode(reader.ReadLine()); }
            string[] given = words.Length > 1 && words[1].ToUpperInvariant() == "LOGIN" ? new[] { "", Ask("VXNlcm5hbWU6"), Ask("UGFzc3dvcmQ6") } : (words.Length > 2 ? Decode(words[2]) : Ask("")).Split('\0');
            bool known = given.Length == 3 && accounts.TryGetValue(given[1], out var password) && password == given[2];
            if (known) login = "X-Envelope-Login: " + given[1] + "\r\n";
            writer.WriteLine(known ? "235 Authentication succeeded" : "535 Authentication credentials invalid");
        }
        else if (verb == "MAIL" || verb == "RCPT") { envelope.Append("X-Envelope-").Append(verb == "MAIL" ? "From: " : "To: ").AppendLine(line[(line.IndexOf(':') + 1)..].Trim()); writer.WriteLine("250 OK"); }
        else if (verb == "DATA")
        {
            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>");
            var message = new StringBuilder(login + envelope);
            for (string l; (l = reader.ReadLine()) != null && l != ".";) message.AppendLine(l.StartsWith("..") ? l[1..] : l);
            File.WriteAllText(Path.Combine(dir, $"{DateTime.Now:yyyyMMdd_HHmmss_fff}_{Guid.NewGuid():N}.eml"), message.ToString());
            envelope.Clear();
            writer.WriteLine("250 OK");
        }
        else if (verb == "QUIT") { writer.WriteLine("221 Bye"); return; }
        else if (verb == "RSET") { envelope.Clear(); writer.WriteLine("250 OK"); }
        else writer.WriteLine(verb is "HELO" or "NOOP" ? "250 OK" : "502 Not implemented");
    }
}

static string Decode(string base64)
{
    try { return Encoding.UTF8.GetString(Convert.FromBase64String(base64 ?? "")); } catch (FormatException) { return ""; }
}
