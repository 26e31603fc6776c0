// RSA SecurID stand-in: the RSA Authentication Manager as its RADIUS agents reach it (the RADIUS
// stand-in hands it the Access-Requests of users with a token, "securid USER PIN SEED-HEX" in
// accounts.txt). A passcode is the PIN followed by the token's tokencode; the stand-in's own token
// algorithm is RFC 6238 TOTP of the seed (HMAC-SHA1, 60-second steps, 6 digits). The answer is
// Access-Accept for the current tokencode (one step either way) after the right PIN; in new-PIN mode
// (PIN "-") a right tokencode gets Access-Challenge "New PIN required"; a right PIN with a tokencode
// 2-10 steps off (the token's clock drifted) gets Access-Challenge "Enter the next tokencode", and the
// token's next tokencode then is accepted and its drift kept; anything else Access-Reject.
using System.Security.Cryptography;

static class SecurID
{
    static readonly Dictionary<string, long> Drift = new(), Pending = new();

    /// <summary>The RADIUS answer (code, Reply-Message) for a user's passcode, or null when the user has no token.</summary>
    public static (byte, string)? Check(List<string[]> data, string user, string passcode)
    {
        var token = data.FirstOrDefault(d => d[0] == "securid" && d[1] == user);
        if (token == null) return null;
        string pin = token[2] == "-" ? "" : token[2], code = passcode.Length >= 6 ? passcode[^6..] : "";
        if (passcode != pin + code) return (3, null);
        var seed = Convert.FromHexString(token[3]);
        long now = DateTimeOffset.UtcNow.ToUnixTimeSeconds() / 60 + Drift.GetValueOrDefault(user);
        lock (Drift)
        {
            if (Pending.Remove(user, out long last) && Enumerable.Range(1, 2).Any(k => Code(seed, last + k) == code))
            { Drift[user] = Drift.GetValueOrDefault(user) + last + 1 - now; return (2, null); }
            long? step = Enumerable.Range(-10, 21).Select(s => now + s).Cast<long?>().FirstOrDefault(s => Code(seed, s.Value) == code);
            if (step == null) return (3, null);
            if (token[2] == "-") return (11, "New PIN required");
            if (Math.Abs(step.Value - now) <= 1) return (2, null);
            Pending[user] = step.Value;
            return (11, "Enter the next tokencode");
        }
    }

    static string Code(byte[] seed, long step)
    {
        var counter = BitConverter.GetBytes(step);
        if (BitConverter.IsLittleEndian) Array.Reverse(counter);
        var hash = HMACSHA1.HashData(seed, counter);
        int o = hash[^1] & 15;
        return (((hash[o] & 0x7f) << 24 | hash[o + 1] << 16 | hash[o + 2] << 8 | hash[o + 3]) % 1000000).ToString("D6");
    }
}
