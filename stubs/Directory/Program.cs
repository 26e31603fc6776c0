// Directory stand-in (stubs/Directory): an LDAP v3 server (no TLS) for the Active Directory
// callers, answering from its own data, an LDIF file (directory.ldif beside it). A simple bind
// succeeds when anonymous (no name, no password) or when the password is the userPassword of the
// entry the name gives (its DN, sAMAccountName, DOMAIN\sAMAccountName or userPrincipalName); userPassword is never
// returned by a search. It answers searches (base, one-level and subtree scope; and/or/not, equality,
// substring, presence and ordering filters, compared without case) with the entries' requested
// attributes; each entry also has distinguishedName. Other requests get an error.
// Usage: Directory [--port 389] [--data FILE.ldif]
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;

// Loads the entries once from an LDIF-like file, then accepts connections on the loopback address
// and serves each one on its own background thread through Ldap.Serve. Serve reads BER messages,
// answers binds and searches from the entry list all threads share, and writes each reply under
// the request's message ID.
int port = 389;
string data = Path.Combine(AppContext.BaseDirectory, "directory.ldif");
for (int i = 0; i + 1 < args.Length; i += 2)
    if (args[i] == "--port") port = int.Parse(args[i + 1]);
    else if (args[i] == "--data") data = args[i + 1];
var entries = Ldap.Load(data);
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"Directory stand-in listening on 127.0.0.1:{port}, {entries.Count} entries from {data}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() => { try { Ldap.Serve(client, entries); } catch (IOException) { } }) { IsBackground = true }.Start(); // a client that resets its connection ends only its own
}

// A BER element: its tag and content; constructed elements list their children.
record Ber(int Tag, byte[] Data)
{
    public List<Ber> Kids
    {
        get
        {
            var list = new List<Ber>();
            using var s = new MemoryStream(Data);
            for (Ber b; (b = Ldap.Read(s)) != null;) list.Add(b);
            return list;
        }
    }
    public string Text => Encoding.UTF8.GetString(Data);
    public int Int
    {
        get { int n = Data.Length > 0 && (Data[0] & 0x80) != 0 ? -1 : 0; foreach (byte b in Data) n = n << 8 | b; return n; }
    }
}

class Entry
{
    public string Dn;
    public Dictionary<string, List<string>> Attributes = new(StringComparer.OrdinalIgnoreCase);
}

static class Ldap
{
    public static List<Entry> Load(string file)
    {
        var list = new List<Entry>();
        Entry e = null;
        foreach (string raw in File.ReadAllLines(file).Append(""))
        {
            string line = raw.TrimEnd();
            if (line.StartsWith("#")) continue;
            if (line == "") { e = null; continue; }
            int colon = line.IndexOf(':');
            // Unlike LDIF, a "name:: value" base64 line is not decoded, so its value keeps the
            // second colon, and a folded line starting with a space is not joined to the line
            // before it.
            string name = line[..colon], value = line[(colon + 1)..].Trim();
            if (e == null) { list.Add(e = new Entry { Dn = value }); Add(e, "distinguishedName", value); }
            else Add(e, name, value);
        }
        return list;
    }

    static void Add(Entry e, string name, string value)
    {
        if (!e.Attributes.TryGetValue(name, out var values)) e.Attributes[name] = values = new List<string>();
        values.Add(value);
    }

    public static Ber Read(Stream s)
    {
        int tag = s.ReadByte();
        if (tag < 0) return null;
        int length = s.ReadByte();
        if (length < 0) return null;
        if (length > 0x80) { int n = length & 0x7f; length = 0; for (int i = 0; i < n; i++) length = length << 8 | s.ReadByte(); }
        var data = new byte[length];
        for (int read = 0, r; read < length; read += r)
            if ((r = s.Read(data, read, length - read)) <= 0) return null;
        return new Ber(tag, data);
    }

    static byte[] T(int tag, params byte[][] parts)
    {
        byte[] body = parts.SelectMany(p => p).ToArray();
        int n = body.Length;
        byte[] length = n < 0x80 ? new[] { (byte)n } : n < 0x100 ? new byte[] { 0x81, (byte)n } : n < 0x10000 ? new byte[] { 0x82, (byte)(n >> 8), (byte)n } : new byte[] { 0x83, (byte)(n >> 16), (byte)(n >> 8), (byte)n };
        return new[] { (byte)tag }.Concat(length).Concat(body).ToArray();
    }

    static byte[] S(string s) => T(0x04, Encoding.UTF8.GetBytes(s));

    static byte[] I(int tag, int v)
    {
        var bytes = BitConverter.GetBytes(v).Reverse().SkipWhile((b, i) => i < 3 && b == 0).ToArray();
        return T(tag, (bytes[0] & 0x80) != 0 ? new byte[] { 0 }.Concat(bytes).ToArray() : bytes);
    }

    static byte[] Result(int tag, int code, string message) => T(tag, I(0x0a, code), S(""), S(message));

    public static void Serve(TcpClient client, List<Entry> entries)
    {
        using var _ = client;
        var stream = client.GetStream();
        for (Ber message; (message = Read(stream)) != null;)
        {
            var parts = message.Kids;
            int id = parts[0].Int;
            Ber op = parts[1];
            var replies = new List<byte[]>();
            switch (op.Tag)
            {
                case 0x60: replies.Add(Bind(op.Kids, entries) ? Result(0x61, 0, "") : Result(0x61, 49, "invalid credentials")); break;
                case 0x42: return;                                                     // unbind
                case 0x50: break;                                                      // abandon
                case 0x63: replies.AddRange(Search(op.Kids, entries)); break;
                // Active Directory supports extended operations such as StartTLS; here every
                // extended request gets protocolError.
                case 0x77: replies.Add(Result(0x78, 2, "extended operations are not supported")); break;
                default: replies.Add(Result(op.Tag + 1, 53, "not supported by the directory stand-in")); break;
            }
            foreach (byte[] reply in replies)
            {
                byte[] bytes = T(0x30, I(0x02, id), reply);
                stream.Write(bytes, 0, bytes.Length);
            }
        }
    }

    // Simple bind: anonymous, or the named entry's userPassword.
    static bool Bind(List<Ber> request, List<Entry> entries)
    {
        string name = request[1].Text, password = request[2].Tag == 0x80 ? request[2].Text : null, account = name[(name.IndexOf('\\') + 1)..];
        if (name == "" && password == "") return true;
        return password != "" && entries.Any(e => (Norm(e.Dn) == Norm(name) || Values(e, "sAMAccountName").Contains(account, StringComparer.OrdinalIgnoreCase)
            || Values(e, "userPrincipalName").Contains(name, StringComparer.OrdinalIgnoreCase)) && Values(e, "userPassword").Contains(password));
    }

    static string Norm(string dn) => Regex.Replace(dn, @"\s*,\s*", ",").ToLowerInvariant();

    static IEnumerable<byte[]> Search(List<Ber> request, List<Entry> entries)
    {
        string root = Norm(request[0].Text);
        int scope = request[1].Int;
        // Size and time limits, typesOnly and request controls such as paged results are ignored,
        // so every match comes back at once.
        var wanted = request[7].Kids.Select(k => k.Text).ToList();
        foreach (Entry e in entries)
        {
            string dn = Norm(e.Dn);
            bool inScope = scope == 0 ? dn == root : scope == 1 ? dn.EndsWith("," + root) && dn.IndexOf(',') == dn.Length - root.Length - 1 : dn == root || dn.EndsWith("," + root) || root == "";
            if (!inScope || !Match(e, request[6])) continue;
            var attributes = e.Attributes.Where(a => !a.Key.Equals("userPassword", StringComparison.OrdinalIgnoreCase)).Where(a => wanted.Count == 0 || wanted.Contains("*") || wanted.Contains(a.Key, StringComparer.OrdinalIgnoreCase))
                .Select(a => T(0x30, S(a.Key), T(0x31, a.Value.Select(S).ToArray())));
            yield return T(0x64, S(e.Dn), T(0x30, attributes.ToArray()));
        }
        yield return Result(0x65, 0, "");
    }

    static IEnumerable<string> Values(Entry e, string name) => e.Attributes.TryGetValue(name, out var v) ? v : Enumerable.Empty<string>();

    static bool Match(Entry e, Ber f)
    {
        var k = f.Tag == 0x87 ? null : f.Kids;
        switch (f.Tag)
        {
            case 0xa0: return k.All(x => Match(e, x));
            case 0xa1: return k.Any(x => Match(e, x));
            case 0xa2: return !Match(e, k[0]);
            case 0xa3: case 0xa8: return Values(e, k[0].Text).Any(v => string.Equals(v, k[1].Text, StringComparison.OrdinalIgnoreCase));
            // Ordering compares text here, so "9" >= "10" holds; a real server compares by
            // attribute syntax, and compares numbers numerically.
            case 0xa5: return Values(e, k[0].Text).Any(v => string.Compare(v, k[1].Text, StringComparison.OrdinalIgnoreCase) >= 0);
            case 0xa6: return Values(e, k[0].Text).Any(v => string.Compare(v, k[1].Text, StringComparison.OrdinalIgnoreCase) <= 0);
            case 0x87: return Values(e, f.Text).Any();
            case 0xa4:
                string pattern = "^" + string.Concat(k[1].Kids.Select(p => (p.Tag == 0x80 ? "" : ".*") + Regex.Escape(p.Text) + (p.Tag == 0x82 ? "$" : ""))) + (k[1].Kids.Last().Tag == 0x82 ? "" : ".*$");
                return Values(e, k[0].Text).Any(v => Regex.IsMatch(v, pattern, RegexOptions.IgnoreCase | RegexOptions.Singleline));
            default: return false;
        }
    }
}
