// Duo Auth API stand-in (v2: preauth, auth, auth_status), over HTTPS: each call must carry the
// integration key and the HMAC-SHA1 signature of date, method, host, path and sorted parameters under
// the secret key (accounts.txt "duo-keys IKEY SKEY"). A user ("duo USER DEVICE-ID DEVICE-NAME ANSWER")
// is enrolled with one push device; an asynchronous push gets a transaction whose status is the answer.
using System.Collections.Concurrent;
using System.Security.Cryptography;
using System.Text;
using System.Text.Json;

static class Duo
{
    public static Func<Http.Request, (int, string, string)> Handler(List<string[]> data, string host)
    {
        var keys = data.First(d => d[0] == "duo-keys");
        var transactions = new ConcurrentDictionary<string, string>();
        return r =>
        {
            var parameters = Http.Form(r.Method == "GET" ? r.Query : r.Body);
            var canon = string.Join("\n", r.Headers.GetValueOrDefault("X-Duo-Date"), r.Method, host, r.Path,
                string.Join("&", parameters.OrderBy(p => p.Key, StringComparer.Ordinal).Select(p => Uri.EscapeDataString(p.Key) + "=" + Uri.EscapeDataString(p.Value))));
            var signature = Convert.ToHexStringLower(HMACSHA1.HashData(Encoding.UTF8.GetBytes(keys[2]), Encoding.UTF8.GetBytes(canon)));
            var expected = "Basic " + Convert.ToBase64String(Encoding.UTF8.GetBytes(keys[1] + ":" + signature));
            if (r.Headers.GetValueOrDefault("Authorization") != expected) return Answer(401, new { stat = "FAIL", code = 40103, message = "Invalid signature in request credentials" });
            var user = data.FirstOrDefault(d => d[0] == "duo" && d[1] == parameters.GetValueOrDefault("username"));
            switch (r.Path)
            {
                case "/auth/v2/preauth":
                    return user == null ? Answer(200, new { stat = "OK", response = new { result = "enroll", status_msg = "Enroll an authentication device." } })
                        : Answer(200, new { stat = "OK", response = new { result = "auth", status_msg = "Account is active", devices = new[] { new { device = user[2], name = user[3], capabilities = new[] { "push" } } } } });
                case "/auth/v2/auth":
                    if (user == null || (parameters["device"] != "auto" && parameters["device"] != user[2])) return Answer(400, new { stat = "FAIL", code = 40002, message = "Invalid request parameters" });
                    var txid = Guid.NewGuid().ToString();
                    transactions[txid] = user[4];
                    Console.WriteLine($"Duo: push to {user[1]} on {user[3]}: {user[4]}");
                    return Answer(200, new { stat = "OK", response = new { txid } });
                case "/auth/v2/auth_status":
                    return transactions.TryGetValue(parameters.GetValueOrDefault("txid") ?? "", out var result)
                        ? Answer(200, new { stat = "OK", response = new { result, status = result, status_msg = result } })
                        : Answer(400, new { stat = "FAIL", code = 40002, message = "Invalid request parameters" });
            }
            return Answer(404, new { stat = "FAIL", code = 40401, message = "Resource not found" });
        };
    }

    static (int, string, string) Answer(int status, object body) => (status, "application/json", JsonSerializer.Serialize(body));
}
