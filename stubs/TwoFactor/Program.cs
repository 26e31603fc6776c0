// Stand-ins for the second-factor services the mobile site calls, answering from their own data
// (accounts.txt): a RADIUS server (UDP, PAP), the SafeNet authentication service (HTTP), Duo's Auth
// API (HTTPS) and the AuthAnvil token validator (SOAP over HTTPS). The HTTPS ones use a certificate
// for "localhost" made at start and written to --cert (PEM), for the caller to trust.
// Usage: TwoFactor [--radius 1812] [--safenet 8091] [--duo 8092] [--authanvil 8093] [--cert FILE]
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Text;

// Every service here listens on the loopback address only, unlike the services it imitates, which
// callers reach over the network. The HTTP services read one request per connection and then close
// it.
var ports = new Dictionary<string, int> { ["radius"] = 1812, ["safenet"] = 8091, ["duo"] = 8092, ["authanvil"] = 8093 };
string certFile = Path.Combine(Path.GetTempPath(), "twofactor-localhost.pem");
for (int i = 0; i + 1 < args.Length; i += 2)
    if (args[i] == "--cert") certFile = args[i + 1]; else ports[args[i].TrimStart('-')] = int.Parse(args[i + 1]);

var data = File.ReadAllLines(Path.Combine(AppContext.BaseDirectory, "accounts.txt"))
    .Where(l => l.Trim() != "" && !l.StartsWith("#")).Select(l => l.Split(' ', StringSplitOptions.RemoveEmptyEntries)).ToList();

using var key = RSA.Create(2048);
var request = new CertificateRequest("CN=localhost", key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
var san = new SubjectAlternativeNameBuilder();
san.AddDnsName("localhost");
request.CertificateExtensions.Add(san.Build());
request.CertificateExtensions.Add(new X509BasicConstraintsExtension(true, false, 0, true));
var cert = X509CertificateLoader.LoadPkcs12(request.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(1)).Export(X509ContentType.Pfx), null);
File.WriteAllText(certFile, cert.ExportCertificatePem());

new Thread(() => Radius.Serve(ports["radius"], data)) { IsBackground = true }.Start();
Http.Listen(ports["safenet"], null, SafeNet.Handler(data, ports["safenet"]));
Http.Listen(ports["duo"], cert, Duo.Handler(data, "localhost:" + ports["duo"]));
Http.Listen(ports["authanvil"], cert, AuthAnvil.Handler(data));
Console.WriteLine($"Two-factor stand-ins: RADIUS udp {ports["radius"]}, SafeNet http {ports["safenet"]}, Duo https {ports["duo"]}, AuthAnvil https {ports["authanvil"]}; certificate {certFile}");
Thread.Sleep(Timeout.Infinite);

/// <summary>A minimal HTTP/1.1 server: one request a connection, optionally over TLS.</summary>
static class Http
{
    public record Request(string Method, string Path, string Query, Dictionary<string, string> Headers, string Body);

    public static void Listen(int port, X509Certificate2 cert, Func<Request, (int, string, string)> handler)
    {
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        new Thread(() =>
        {
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() => Serve(client, cert, handler)) { IsBackground = true }.Start();
            }
        }) { IsBackground = true }.Start();
    }

    static void Serve(TcpClient client, X509Certificate2 cert, Func<Request, (int, string, string)> handler)
    {
        using var _ = client;
        try
        {
            Stream stream = client.GetStream();
            if (cert != null) { var ssl = new SslStream(stream); ssl.AuthenticateAsServer(cert); stream = ssl; }
            var reader = new StreamReader(stream, Encoding.UTF8);
            var line = reader.ReadLine().Split(' ');
            var headers = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            // Request headers folded over several lines and chunked request bodies are not handled
            // here, as a full HTTP server would handle them: the body is read only by its
            // Content-Length.
            for (string h; (h = reader.ReadLine()) != "";) headers[h[..h.IndexOf(':')]] = h[(h.IndexOf(':') + 1)..].Trim();
            var body = new char[headers.TryGetValue("Content-Length", out var n) ? int.Parse(n) : 0];
            for (int read = 0; read < body.Length;) read += reader.Read(body, read, body.Length - read);
            int mark = line[1].IndexOf('?');
            var (status, type, text) = handler(new Request(line[0], mark < 0 ? line[1] : line[1][..mark], mark < 0 ? "" : line[1][(mark + 1)..], headers, new string(body)));
            var bytes = Encoding.UTF8.GetBytes(text);
            // Any status other than 200 is sent with the reason phrase "Error" instead of its
            // standard phrase, such as "Not Found" for 404.
            stream.Write(Encoding.ASCII.GetBytes($"HTTP/1.1 {status} {(status == 200 ? "OK" : "Error")}\r\nContent-Type: {type}\r\nContent-Length: {bytes.Length}\r\nConnection: close\r\n\r\n"));
            stream.Write(bytes);
            stream.Flush();
        }
        catch (Exception e) { Console.WriteLine("HTTP stand-in: " + e.Message); }
    }

    public static Dictionary<string, string> Form(string text) => text.Split('&', StringSplitOptions.RemoveEmptyEntries)
        .Select(p => p.Split('=', 2)).ToDictionary(p => Uri.UnescapeDataString(p[0].Replace('+', ' ')), p => p.Length > 1 ? Uri.UnescapeDataString(p[1].Replace('+', ' ')) : "");
}
