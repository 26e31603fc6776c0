// The mobile site's views that no part holds, in their plainest working form: the login pages of the
// authentication options without a view (a form posting its fields to the login action, then going on
// as the given login views do), the gate and message pages, the _Header partial and the shared layout.
using System.Web;
using PasswordstateMobile;

namespace ASP
{
    /// <summary>A page of the mobile site: title, logo header and a message or form.</summary>
    public abstract class MobilePage : System.Web.Mvc.WebViewPage
    {
        /// <summary>
        /// Renders a complete standalone HTML document with a viewport meta tag, the configured
        /// mobile title, the _Header partial and then the given body. Both LoginPage and
        /// MessagePage send all their output through here.
        /// </summary>
        protected void WritePage(string body)
        {
            // With no layout set, the view engine does not wrap this already complete document
            // inside _Layout, so the output is not nested inside a second html element.
            Layout = null;
            WriteLiteral("<!DOCTYPE html>\r\n<html>\r\n<head>\r\n    <meta name=\"viewport\" content=\"width=device-width\" />\r\n    <title>");
            Write(SystemSettings.MobileTitle);
            WriteLiteral("</title>\r\n</head>\r\n<body>\r\n");
            Write(Html.Partial("_Header", true));
            // The body goes out as a raw literal with no encoding. Any text a caller puts into it
            // must already be safe HTML, and that is why MessagePage encodes its message.
            WriteLiteral(body);
            WriteLiteral("\r\n</body>\r\n</html>\r\n");
        }
    }

    /// <summary>A login page: its fields are posted to the action; the JSON answer says where to go.</summary>
    public abstract class LoginPage : MobilePage
    {
        /// <summary>
        /// This is an app-relative path such as ~/account/LoginAD. Url.Content resolves it into the
        /// URL that the script posts to.
        /// </summary>
        protected abstract string Action { get; }
        /// <summary>
        /// This is a flat list of triples. Its length must be a multiple of three, or Fields[i + 2]
        /// runs past the end.
        /// </summary>
        protected abstract string[] Fields { get; }   // name, label, input type, ...

        public override void Execute()
        {
            var form = new System.Text.StringBuilder("<form id=\"login\">\r\n");
            // Each pass uses three entries: i = 0 reads entries 0 to 2, i = 3 reads entries 3 to
            // 5, and the loop stops at i = 6. For the ADLogin page this gives a required text
            // input named UserID and a required password input named Password, each using its name
            // as both id and name.
            for (int i = 0; i < Fields.Length; i += 3)
                form.AppendFormat("    <label>{1} <input id=\"{0}\" name=\"{0}\" type=\"{2}\" required=\"required\" /></label><br />\r\n", Fields[i], Fields[i + 1], Fields[i + 2]);
            // The script sends the form's fields to Action as a URL-encoded POST and parses the
            // JSON reply. On Success it goes to the site root if ReturnFlag is 'L', and otherwise
            // to Passwords/Search. If Message is exactly 'Brute Force Lockout.', it goes to the
            // lockout page; any other message is set as the errors span's textContent, so it is
            // not read as HTML. Returning false stops the browser's own form submission.
            form.Append("    <button type=\"submit\">Login</button> <span id=\"errors\" style=\"color: red;\"></span>\r\n</form>\r\n<script>\r\n")
                .Append("document.getElementById('login').onsubmit = function () {\r\n")
                .Append("    var request = new XMLHttpRequest();\r\n")
                .AppendFormat("    request.open('POST', '{0}');\r\n", Url.Content(Action))
                .Append("    request.setRequestHeader('Content-Type', 'application/x-www-form-urlencoded');\r\n")
                .Append("    request.onload = function () {\r\n        var data = JSON.parse(request.responseText);\r\n")
                .AppendFormat("        if (data.Success) document.location.href = data.ReturnFlag == 'L' ? '{0}' : '{1}';\r\n", Url.Content("~"), Url.Content("~/Passwords/Search"))
                .AppendFormat("        else if (data.Message == 'Brute Force Lockout.') document.location.href = '{0}';\r\n", Url.Content("~/Account/BruteForceLockout"))
                .Append("        else document.getElementById('errors').textContent = data.Message;\r\n    };\r\n")
                .Append("    request.send(new URLSearchParams(new FormData(this)).toString());\r\n    return false;\r\n};\r\n</script>");
            WritePage(form.ToString());
        }
    }

    /// <summary>A page with one message, and a link back to the login page where one helps.</summary>
    public abstract class MessagePage : MobilePage
    {
        /// <summary>
        /// The message is HTML-encoded before it is written, so it may contain any characters.
        /// </summary>
        protected abstract string Message { get; }
        /// <summary>
        /// Every message page links to the login page by default. An override returning null drops
        /// the Back link, and "~" links to the site root.
        /// </summary>
        protected virtual string Link => "~/Account/Login";

        public override void Execute()
        {
            // For the logoff page this gives "<p>You have been logged off.</p>" followed by a Back
            // link to the resolved ~/Account/Login.
            WritePage("<p>" + HttpUtility.HtmlEncode(Message) + "</p>\r\n" + (Link == null ? "" : "<a href=\"" + Url.Content(Link) + "\">Back</a>\r\n"));
        }
    }

    public class _Page_Views_Account_Login_vbhtml : LoginPage
    {
        protected override string Action => "~/account/Login";
        /// <summary>
        /// The first triple uses "UserID" as both the field name and its visible label.
        /// </summary>
        protected override string[] Fields => new[] { "UserID", "UserID", "text", "PinNumber", "Pin Number", "password" };
    }

    public class _Page_Views_Account_ADLogin_vbhtml : LoginPage
    {
        protected override string Action => "~/account/LoginAD";
        protected override string[] Fields => new[] { "UserID", "UserID", "text", "Password", "Password", "password" };
    }

    public class _Page_Views_Account_AuthAnvil_vbhtml : LoginPage
    {
        protected override string Action => "~/account/LoginAuthAnvil";
        /// <summary>
        /// The AuthAnvil and SafeNet pages differ only in the action and the username label. Both
        /// post Username and Passcode.
        /// </summary>
        protected override string[] Fields => new[] { "Username", "AuthAnvil Username", "text", "Passcode", "Passcode", "password" };
    }

    public class _Page_Views_Account_SafeNet_vbhtml : LoginPage
    {
        protected override string Action => "~/account/LoginSafeNet";
        protected override string[] Fields => new[] { "Username", "SafeNet Username", "text", "Passcode", "Passcode", "password" };
    }

    public class _Page_Views_Account_Otp_vbhtml : LoginPage
    {
        protected override string Action => "~/account/LoginOtp";
        protected override string[] Fields => new[] { "UserID", "UserID", "text", "OneTimePassword", "One-Time Password", "password" };
    }

    public class _Page_Views_Account_Radius_vbhtml : LoginPage
    {
        protected override string Action => "~/account/LoginRADIUS";
        protected override string[] Fields => new[] { "UserName", "RADIUS UserName", "text", "Password", "Password", "password" };
    }

    /// <summary>
    /// This gate page, like the build, HTTPS, registration and lockout pages below, sets Link to
    /// null, so it shows only the message with no way back to a login form.
    /// </summary>
    public class _Page_Views_Account_MobileDisabled_vbhtml : MessagePage
    {
        protected override string Message => "Mobile access is disabled. Please ask your Security Administrators to enable it.";
        protected override string Link => null;
    }

    public class _Page_Views_Account_UpgradeRequired_vbhtml : MessagePage
    {
        protected override string Message => "This mobile site is older than the database (build " + SystemSettings.MobileBuildNo + "). Please upgrade the mobile site to build " + SystemSettings.MobileBuildNo + ".";
        protected override string Link => null;
    }

    public class _Page_Views_Account_UpgradeRequired2_vbhtml : MessagePage
    {
        /// <summary>
        /// The message is built from the settings values alone, and nothing here compares the two
        /// builds.
        /// </summary>
        protected override string Message => "This mobile site (build " + SystemSettings.MobileAppBuildNo + ") is newer than the database (build " + SystemSettings.MobileBuildNo + "). Please upgrade the main site first.";
        protected override string Link => null;
    }

    public class _Page_Views_Account_HttpsRequired_vbhtml : MessagePage
    {
        protected override string Message => "This site must be used over HTTPS.";
        protected override string Link => null;
    }

    public class _Page_Views_Account_WebServerNotRegistered_vbhtml : MessagePage
    {
        protected override string Message => "This web server is not registered to use the mobile site.";
        protected override string Link => null;
    }

    public class _Page_Views_Account_BruteForceLockout_vbhtml : MessagePage
    {
        /// <summary>
        /// The LoginPage script sends the browser here when the login action answers with the
        /// lockout message.
        /// </summary>
        protected override string Message => "Too many failed login attempts: your access is locked for this session.";
        protected override string Link => null;
    }

    public class _Page_Views_Account_logoff_vbhtml : MessagePage
    {
        /// <summary>
        /// This page keeps the default Back link to the login page.
        /// </summary>
        protected override string Message => "You have been logged off.";
    }

    public class _Page_Views_Passwords_NoAccess_vbhtml : MessagePage
    {
        protected override string Message => "You do not have mobile access to this password.";
        /// <summary>
        /// "~" resolves to the site root, which gives a link back to the start page rather than to
        /// the login page.
        /// </summary>
        protected override string Link => "~";
    }

    public class _Page_Views_Passwords_NoAccessList_vbhtml : MessagePage
    {
        protected override string Message => "You do not have mobile access to this password list.";
        protected override string Link => "~";
    }

    /// <summary>The header of every page: the logo (SystemSettings.MobileLogoFileName).</summary>
    public class _Page_Views_Shared__Header_vbhtml : System.Web.Mvc.WebViewPage
    {
        public override void Execute()
        {
            WriteLiteral("<div><img src=\"");
            // When no logo file is configured, the header falls back to ~/images/mobilelogo.png.
            // Write HTML-encodes both the resolved URL and the alt text.
            Write(Url.Content(SystemSettings.MobileLogoFileName ?? "~/images/mobilelogo.png"));
            WriteLiteral("\" alt=\"");
            Write(SystemSettings.MobileTitle);
            WriteLiteral("\" /></div>\r\n");
        }
    }

    /// <summary>The shared layout (_ViewStart names it): title and body.</summary>
    public class _Page_Views_Shared__Layout_vbhtml : System.Web.Mvc.WebViewPage
    {
        /// <summary>
        /// Views that keep the default layout are rendered inside this page. The title comes from
        /// ViewData["Title"], and RenderBody writes the view's own output at its place in the body.
        /// Pages built through WritePage set Layout to null and skip it.
        /// </summary>
        public override void Execute()
        {
            WriteLiteral("<!DOCTYPE html>\r\n<html>\r\n<head>\r\n    <title>");
            Write(ViewData["Title"]);
            WriteLiteral("</title>\r\n</head>\r\n<body>\r\n");
            Write(RenderBody());
            WriteLiteral("\r\n</body>\r\n</html>\r\n");
        }
    }
}
