// SafeNet (BlackShield ID) authentication service stand-in, over HTTP: GET /status answers when the
// service is up; POST /authenticate (user, passcode) answers "1" when the passcode is the user's token
// code (accounts.txt "safenet USER PASSCODE"), else "0", then the (empty) challenge and state lines.
// It also leaves the agent's registry values (ServiceURL, ServiceURL2) in the Mono registry named by
// MONO_REGISTRY_PATH, as the agent's installer does in the registry of Windows.
static class SafeNet
{
    public static Func<Http.Request, (int, string, string)> Handler(List<string[]> data, int port)
    {
        var registry = Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH");
        if (registry != null)
        {
            var dir = Path.Combine(registry, "LocalMachine", "software", "cryptocard", "blackshield id", "bsidapi");
            Directory.CreateDirectory(dir);
            File.WriteAllText(Path.Combine(dir, "values.xml"), $"<values>\n<value name=\"ServiceURL\" type=\"string\">http://127.0.0.1:{port}</value>\n<value name=\"ServiceURL2\" type=\"string\">http://127.0.0.1:{port}</value>\n</values>\n");
        }
        return r =>
        {
            if (r.Path == "/status") return (200, "text/plain", "OK");
            if (r.Path != "/authenticate") return (404, "text/plain", "");
            var form = Http.Form(r.Body);
            bool ok = data.Any(d => d[0] == "safenet" && d[1] == form.GetValueOrDefault("user") && d[2] == form.GetValueOrDefault("passcode"));
            Console.WriteLine($"SafeNet: {form.GetValueOrDefault("user")} {(ok ? "accepted" : "rejected")}");
            return (200, "text/plain", (ok ? "1" : "0") + "\n\n");
        };
    }
}
