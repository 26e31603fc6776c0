// Stand-in for IIS (Debian's xsp4 crashes on Mono 6.8): serves one ASP.NET site at virtual path "/"
// over HttpListener, through ApplicationHost.CreateApplicationHost and HttpRuntime.ProcessRequest.
// The signed-in Windows user (--user or WEBHOST_USER) is handed over as IIS does with Windows
// authentication: LOGON_USER/AUTH_USER/REMOTE_USER, AUTH_TYPE "Negotiate", and Context.User.
// --app <path>=<dir> adds another application of the same site, as one IIS site holds the web site
// and the API: requests under <path> go to the site in <dir>, which sees the whole URL.
// Pages get the control adapters of the site's App_Browsers files, as ASP.NET under IIS gives them.
// Usage: mono WebHost.exe --root <site dir> --port <n> [--user <DOMAIN\name>] [--app <path>=<dir>]
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Runtime.Remoting;
using System.Security.Principal;
using System.Text;
using System.Threading;
using System.Web;
using System.Web.Configuration;
using System.Web.Hosting;
using Microsoft.Win32.SafeHandles;

namespace WebHost
{
    static class Program
    {
        static string user;
        static readonly List<App> apps = new List<App>(); // the site's root application last
        static readonly object gate = new object();

        class App { public string Prefix, Root; public Host Host; }

        static int Main(string[] args)
        {
            int port = 0;
            string root = null;
            for (int i = 0; i + 1 < args.Length; i += 2)
            {
                if (args[i] == "--root") root = Path.GetFullPath(args[i + 1]);
                else if (args[i] == "--port") port = int.Parse(args[i + 1]);
                else if (args[i] == "--user") user = args[i + 1];
                else if (args[i] == "--app") apps.Add(new App { Prefix = args[i + 1].Split('=')[0], Root = Path.GetFullPath(args[i + 1].Split('=')[1]) });
            }
            if (string.IsNullOrEmpty(user)) user = Environment.GetEnvironmentVariable("WEBHOST_USER");
            if (string.IsNullOrEmpty(user)) user = null;
            if (root == null || port == 0 || !Directory.Exists(root))
            {
                Console.Error.WriteLine("usage: mono WebHost.exe --root <site dir> --port <n> [--user <DOMAIN\\name>] [--app <path>=<dir>]");
                return 2;
            }

            apps.Add(new App { Prefix = "/", Root = root });

            // The new AppDomain loads the Host type from the site's bin/.
            string self = typeof(Program).Assembly.Location;
            foreach (var app in apps)
            {
                string copy = Path.Combine(app.Root, "bin", Path.GetFileName(self));
                if (!File.Exists(copy) || File.GetLastWriteTimeUtc(copy) < File.GetLastWriteTimeUtc(self))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(copy));
                    File.Copy(self, copy, true);
                }
            }

            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            GetHost(apps.Last()); // the root application; another starts at its first request
            Console.WriteLine("WebHost: serving " + string.Join(", ", apps.Select(a => a.Root + " at " + a.Prefix)) + " at http://127.0.0.1:" + port + "/" + (user != null ? " as " + user : ""));
            while (true)
            {
                var ctx = listener.GetContext();
                new Thread(() => Serve(ctx)) { IsBackground = true }.Start(); // not the pool: ASP.NET needs it free
            }
        }

        static Host GetHost(App app)
        {
            lock (gate)
            {
                if (app.Host == null)
                {
                    // Each application, including one added with --app, is created with the
                    // virtual path "/". IIS instead gives an application under a path that path as
                    // its own, so here HttpRuntime.AppDomainAppVirtualPath is "/" for all of them.
                    app.Host = (Host)ApplicationHost.CreateApplicationHost(typeof(Host), "/", app.Root);
                    app.Host.Start(user);
                }
                return app.Host;
            }
        }

        static void Serve(HttpListenerContext ctx)
        {
            var watch = Stopwatch.StartNew();
            HttpListenerRequest incoming = ctx.Request;
            HttpListenerResponse outgoing = ctx.Response;
            Response res = null;
            try
            {
                var body = new MemoryStream();
                if (incoming.HasEntityBody) incoming.InputStream.CopyTo(body);
                string raw = incoming.RawUrl;
                int mark = raw.IndexOf('?');
                var req = new Request
                {
                    Verb = incoming.HttpMethod, RawUrl = raw, Version = "HTTP/" + incoming.ProtocolVersion,
                    Path = Uri.UnescapeDataString(mark < 0 ? raw : raw.Substring(0, mark)),
                    Query = mark < 0 ? "" : raw.Substring(mark + 1),
                    ServerName = incoming.Url.Host, LocalPort = incoming.LocalEndPoint.Port,
                    RemoteAddress = incoming.RemoteEndPoint.Address.ToString(), RemotePort = incoming.RemoteEndPoint.Port,
                    Headers = incoming.Headers.AllKeys.Select(k => new[] { k, incoming.Headers[k] }).ToArray(),
                    Body = body.ToArray(),
                };
                App app = apps.First(a => req.Path.StartsWith(a.Prefix, StringComparison.OrdinalIgnoreCase));
                // Mono unloads the site's AppDomain when bin/ or web.config changes: start a new one and retry.
                for (int attempt = 1; res == null; attempt++)
                {
                    Host h = GetHost(app);
                    try { res = h.Process(req); }
                    catch (Exception e) when (attempt < 4 && (e is AppDomainUnloadedException || e is RemotingException))
                    {
                        Console.WriteLine("WebHost: site domain unloaded (" + e.GetType().Name + "), restarting it");
                        lock (gate) if (app.Host == h) app.Host = null;
                    }
                }

                outgoing.StatusCode = res.Status;
                if (!string.IsNullOrEmpty(res.Reason)) outgoing.StatusDescription = res.Reason;
                long length = res.Body.Length;
                foreach (var hd in res.Headers)
                {
                    switch (hd[0].ToLowerInvariant())
                    {
                        case "content-length": if (incoming.HttpMethod == "HEAD") long.TryParse(hd[1], out length); break;
                        case "transfer-encoding": case "connection": case "keep-alive": break;
                        case "content-type": outgoing.ContentType = hd[1]; break;
                        default: outgoing.Headers.Add(hd[0], hd[1]); break;
                    }
                }
                outgoing.KeepAlive = false;
                outgoing.ContentLength64 = length;
                if (incoming.HttpMethod != "HEAD") outgoing.OutputStream.Write(res.Body, 0, res.Body.Length);
            }
            catch (Exception e)
            {
                Console.WriteLine("WebHost: " + e);
                try { outgoing.StatusCode = 500; } catch { }
            }
            finally
            {
                try { outgoing.Close(); } catch { }
                Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") + " " + incoming.HttpMethod + " " + incoming.RawUrl + " " +
                    (res != null ? res.Status + " " + res.Body.Length : "500 0") + " " + watch.ElapsedMilliseconds + "ms");
            }
        }
    }

    /// <summary>A request as it crosses into the site's AppDomain.</summary>
    [Serializable]
    public class Request
    {
        public string Verb, RawUrl, Path, Query, Version, ServerName, RemoteAddress;
        public int LocalPort, RemotePort;
        public string[][] Headers;
        public byte[] Body;
    }

    /// <summary>The site's answer as it crosses back.</summary>
    [Serializable]
    public class Response
    {
        public int Status = 200;
        public string Reason = "OK";
        public List<string[]> Headers = new List<string[]>();
        public byte[] Body = new byte[0];
    }

    /// <summary>Lives in the site's AppDomain (made by CreateApplicationHost) and runs requests there.</summary>
    public class Host : MarshalByRefObject
    {
        public static string User;

        public override object InitializeLifetimeService() => null;

        public void Start(string user)
        {
            User = user;
            if (user != null) HttpApplication.RegisterModule(typeof(SignInModule));
            HttpCapabilitiesBase.BrowserCapabilitiesProvider = new AppBrowsersCapabilities();
        }

        public Response Process(Request req)
        {
            var wr = new Worker(req);
            HttpRuntime.ProcessRequest(wr);
            if (!wr.Done.WaitOne(TimeSpan.FromMinutes(10))) wr.Res.Status = 504;
            return wr.Res;
        }
    }

    /// <summary>A request's browser capabilities as ASP.NET makes them from the site's App_Browsers files, control adapters
    /// included: Mono's default provider keeps only their capabilities, so no page would get the adapter a site assigns.</summary>
    public class AppBrowsersCapabilities : HttpCapabilitiesProvider
    {
        public override HttpBrowserCapabilities GetBrowserCapabilities(HttpRequest request) =>
            (HttpBrowserCapabilities)HttpCapabilitiesBase.GetConfigCapabilities(null, request);
    }

    /// <summary>Sets Context.User to the host's Windows user, as IIS's Windows authentication does.</summary>
    public class SignInModule : IHttpModule
    {
        public void Init(HttpApplication app)
        {
            app.AuthenticateRequest += (s, e) =>
            {
                // No Negotiate handshake takes place here: any request not already authenticated
                // is given the fixed user. IIS with Windows authentication first answers 401 with
                // a WWW-Authenticate challenge and signs in whichever user the client proves to
                // be.
                if (app.Context.User == null || !app.Context.User.Identity.IsAuthenticated)
                    app.Context.User = new GenericPrincipal(new GenericIdentity(Host.User, "Negotiate"), new string[0]);
            };
        }

        public void Dispose() { }
    }

    /// <summary>Hands one request to ASP.NET and collects its answer.</summary>
    class Worker : HttpWorkerRequest
    {
        static readonly string[] defaultDocuments = { "default.aspx", "index.aspx", "default.htm", "default.html", "index.htm", "index.html" };
        static readonly string[] handlerExtensions = { ".aspx", ".ashx", ".asmx", ".axd", ".svc" };
        readonly Request req;
        readonly string[] known = new string[RequestHeaderMaximum];
        readonly string[][] unknown;
        readonly string filePath, pathInfo = "";
        readonly MemoryStream body = new MemoryStream();
        public readonly Response Res = new Response();
        public readonly ManualResetEvent Done = new ManualResetEvent(false);

        public Worker(Request req)
        {
            this.req = req;
            var other = new List<string[]>();
            foreach (var h in req.Headers)
            {
                int i = GetKnownRequestHeaderIndex(h[0]);
                if (i >= 0) known[i] = h[1]; else other.Add(h);
            }
            unknown = other.ToArray();

            // As IIS: the path info starts after the first segment naming a file or a handler extension;
            // a directory is served by its default document.
            filePath = req.Path;
            for (int i = 1; (i = req.Path.IndexOf('/', i)) > 0; i++)
            {
                string head = req.Path.Substring(0, i);
                if (handlerExtensions.Contains(Path.GetExtension(head).ToLowerInvariant()) || File.Exists(MapPath(head)))
                {
                    filePath = head;
                    pathInfo = req.Path.Substring(i);
                    break;
                }
            }
            if (filePath.EndsWith("/") && Directory.Exists(MapPath(filePath)))
            {
                string doc = Directory.GetFiles(MapPath(filePath)).Select(Path.GetFileName)
                    .Where(f => defaultDocuments.Contains(f.ToLowerInvariant()))
                    .OrderBy(f => Array.IndexOf(defaultDocuments, f.ToLowerInvariant())).FirstOrDefault();
                // The default documents and their order are fixed here, whereas IIS takes them
                // from its defaultDocument configuration, which a site's web.config can change.
                if (doc != null) filePath += doc;
            }
        }

        public override string GetUriPath() => filePath + pathInfo;
        public override string GetFilePath() => filePath;
        public override string GetFilePathTranslated() => MapPath(filePath);
        public override string GetPathInfo() => pathInfo;
        public override string GetRawUrl() => req.RawUrl;
        public override string GetQueryString() => req.Query;
        public override byte[] GetQueryStringRawBytes() => Encoding.ASCII.GetBytes(req.Query);
        public override string GetHttpVerbName() => req.Verb;
        public override string GetHttpVersion() => req.Version;
        public override string GetAppPath() => HttpRuntime.AppDomainAppVirtualPath;
        public override string GetAppPathTranslated() => HttpRuntime.AppDomainAppPath;
        public override string MapPath(string path) =>
            Path.Combine(HttpRuntime.AppDomainAppPath, path.TrimStart('/').Replace('/', Path.DirectorySeparatorChar));
        public override string GetServerName() => req.ServerName;
        public override string GetLocalAddress() => "127.0.0.1";
        public override int GetLocalPort() => req.LocalPort;
        public override string GetRemoteAddress() => req.RemoteAddress;
        public override int GetRemotePort() => req.RemotePort;
        public override string GetKnownRequestHeader(int index) => known[index];
        public override string GetUnknownRequestHeader(string name) =>
            unknown.Where(h => string.Equals(h[0], name, StringComparison.OrdinalIgnoreCase)).Select(h => h[1]).FirstOrDefault();
        public override string[][] GetUnknownRequestHeaders() => unknown;

        public override string GetServerVariable(string name)
        {
            switch (name)
            {
                case "LOGON_USER": case "AUTH_USER": case "REMOTE_USER": return Host.User ?? "";
                case "AUTH_TYPE": return Host.User != null ? "Negotiate" : "";
                case "GATEWAY_INTERFACE": return "CGI/1.1"; // also keeps Mono from chunking the body itself
                case "SERVER_SOFTWARE": return "WebHost";
                case "HTTPS": return "off";
                // APPL_MD_PATH is the same for every application, including one added with --app,
                // whereas IIS names each application's own path in it.
                case "APPL_MD_PATH": return "/LM/W3SVC/1/ROOT";
                case "APPL_PHYSICAL_PATH": return GetAppPathTranslated();
            }
            if (name.StartsWith("HTTP_"))
                return req.Headers.Where(h => "HTTP_" + h[0].ToUpperInvariant().Replace('-', '_') == name).Select(h => h[1]).FirstOrDefault();
            // Only the variables listed above and the HTTP_ header variables are answered. Others
            // that IIS sets, such as SERVER_PORT or REMOTE_ADDR, give null from this method.
            return null;
        }

        public override byte[] GetPreloadedEntityBody() => req.Body;
        public override int GetPreloadedEntityBodyLength() => req.Body.Length;
        public override int GetTotalEntityBodyLength() => req.Body.Length;
        public override bool IsEntireEntityBodyIsPreloaded() => true;
        public override int ReadEntityBody(byte[] buffer, int size) => 0;

        public override void SendStatus(int statusCode, string statusDescription)
        {
            Res.Status = statusCode;
            Res.Reason = statusDescription;
        }

        public override void SendKnownResponseHeader(int index, string value) => Res.Headers.Add(new[] { GetKnownResponseHeaderName(index), value });
        public override void SendUnknownResponseHeader(string name, string value) => Res.Headers.Add(new[] { name, value });
        public override void SendResponseFromMemory(byte[] data, int length) => body.Write(data, 0, length);

        public override void SendResponseFromFile(string filename, long offset, long length)
        {
            using (var f = new FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)) SendFile(f, offset, length);
        }

        public override void SendResponseFromFile(IntPtr handle, long offset, long length)
        {
            using (var f = new FileStream(new SafeFileHandle(handle, false), FileAccess.Read)) SendFile(f, offset, length);
        }

        void SendFile(FileStream f, long offset, long length)
        {
            f.Seek(offset, SeekOrigin.Begin);
            var buffer = new byte[length < 0 ? f.Length - offset : length];
            int n, read = 0;
            while (read < buffer.Length && (n = f.Read(buffer, read, buffer.Length - read)) > 0) read += n;
            body.Write(buffer, 0, read);
        }

        public override void FlushResponse(bool finalFlush) { }

        public override void EndOfRequest()
        {
            Res.Body = body.ToArray();
            Done.Set();
        }
    }
}
