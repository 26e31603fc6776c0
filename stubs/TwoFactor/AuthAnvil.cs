// AuthAnvil token validator stand-in: the SOAP 1.1 service (over HTTPS) whose Authenticate(username,
// passcode, tokenType, siteId) answers true when the passcode is the user's token code (accounts.txt
// "authanvil USER PASSCODE"); a GET answers the service page, as the caller's availability probe expects.
using System.Xml.Linq;

static class AuthAnvil
{
    public static Func<Http.Request, (int, string, string)> Handler(List<string[]> data)
    {
        XNamespace soap = "http://schemas.xmlsoap.org/soap/envelope/", ns = "http://tempuri.org/";
        return r =>
        {
            if (r.Method == "GET") return (200, "text/html", "<html><body>TokenValidator</body></html>");
            var call = XDocument.Parse(r.Body).Descendants(ns + "Authenticate").Single();
            bool ok = data.Any(d => d[0] == "authanvil" && d[1] == (string)call.Element(ns + "username") && d[2] == (string)call.Element(ns + "passcode"));
            Console.WriteLine($"AuthAnvil: {(string)call.Element(ns + "username")} {(ok ? "accepted" : "rejected")}");
            var answer = new XDocument(new XElement(soap + "Envelope", new XAttribute(XNamespace.Xmlns + "s", soap),
                new XElement(soap + "Body", new XElement(ns + "AuthenticateResponse", new XElement(ns + "AuthenticateResult", ok ? "true" : "false")))));
            return (200, "text/xml; charset=utf-8", answer.ToString());
        };
    }
}
