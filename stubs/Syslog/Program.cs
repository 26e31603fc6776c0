// Syslog stand-in (stubs/Syslog): a syslog receiver (UDP, RFC 3164/5424 messages as sent) that
// records each message it receives as one line of its record file.
// Usage: Syslog [--port 514] [--file FILE]   (default file: $LOGS/syslog.log, else /tmp/security-logs/syslog.log)
using System.Net;
using System.Net.Sockets;
using System.Text;

int port = 514;
string file = Path.Combine(Environment.GetEnvironmentVariable("LOGS") ?? "/tmp/security-logs", "syslog.log");
for (int i = 0; i + 1 < args.Length; i += 2)
    if (args[i] == "--port") port = int.Parse(args[i + 1]);
    else if (args[i] == "--file") file = args[i + 1];
Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(file)));
using var udp = new UdpClient(new IPEndPoint(IPAddress.Loopback, port));
Console.WriteLine($"Syslog stand-in listening on udp 127.0.0.1:{port}, recording to {file}");
var from = new IPEndPoint(IPAddress.Any, 0);
while (true)
{
    string message = Encoding.UTF8.GetString(udp.Receive(ref from)).TrimEnd('\r', '\n', '\0');
    File.AppendAllText(file, message.Replace('\n', ' ') + "\n");
}
