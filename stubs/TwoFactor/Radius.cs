// RADIUS server stand-in (RFC 2865, PAP): an Access-Request's User-Password, un-hidden with the shared
// secret (accounts.txt "radius-secret"), is checked against the user's password ("radius USER PASSWORD"),
// else against the user's SecurID token (SecurID.cs); the answer is Access-Accept, Access-Reject or
// Access-Challenge (with a Reply-Message), signed with the Response Authenticator.
using System.Net;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Text;

/// <summary>
/// Requests are answered from any sender with the one shared secret, whereas RFC 2865 has a server
/// silently discard requests from clients it holds no secret for. Only User-Name and User-Password
/// are read, and other attributes are ignored.
/// </summary>
static class Radius
{
    public static void Serve(int port, List<string[]> data)
    {
        var secret = Encoding.UTF8.GetBytes(data.First(d => d[0] == "radius-secret")[1]);
        using var udp = new UdpClient(new IPEndPoint(IPAddress.Loopback, port));
        while (true)
        {
            IPEndPoint from = null;
            var p = udp.Receive(ref from);
            if (p.Length < 20 || p[0] != 1) continue;
            var authenticator = p[4..20];
            string user = null;
            byte[] hidden = [];
            for (int i = 20; i + 1 < p.Length && p[i + 1] >= 2; i += p[i + 1])
            {
                if (p[i] == 1) user = Encoding.UTF8.GetString(p, i + 2, p[i + 1] - 2);
                if (p[i] == 2) hidden = p[(i + 2)..(i + p[i + 1])];
            }
            var password = new byte[hidden.Length];
            var previous = authenticator;
            for (int b = 0; b + 16 <= hidden.Length; b += 16)
            {
                var mask = MD5.HashData(secret.Concat(previous).ToArray());
                for (int j = 0; j < 16; j++) password[b + j] = (byte)(hidden[b + j] ^ mask[j]);
                previous = hidden[b..(b + 16)];
            }
            string text = Encoding.UTF8.GetString(password).TrimEnd('\0');
            var (code, message) = data.Any(d => d[0] == "radius" && d[1] == user && d[2] == text) ? ((byte)2, null) : SecurID.Check(data, user, text) ?? (3, null);
            byte[] attributes = message == null ? [] : [18, (byte)(message.Length + 2), .. Encoding.UTF8.GetBytes(message)];
            var reply = new byte[20 + attributes.Length];
            reply[0] = code;
            reply[1] = p[1];
            reply[2] = (byte)(reply.Length >> 8);
            reply[3] = (byte)reply.Length;
            attributes.CopyTo(reply, 20);
            MD5.HashData(reply[..4].Concat(authenticator).Concat(attributes).Concat(secret).ToArray()).CopyTo(reply, 4);
            udp.Send(reply, reply.Length, from);
            Console.WriteLine($"RADIUS: {user} {(code == 2 ? "accepted" : code == 3 ? "rejected" : "challenged: " + message)}");
        }
    }
}
