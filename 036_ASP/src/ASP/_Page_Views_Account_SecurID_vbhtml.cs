/*
 * Serves a standalone mobile sign-in page that asks for a SecurID username and passcode. Execute
 * writes the markup top to bottom: a head that loads the Kendo mobile stylesheet, jQuery and the
 * Kendo mobile script, then a Kendo view titled from SystemSettings.MobileTitle. The view holds
 * the _Header partial, two required inputs, an error area and a Login button. The embedded script
 * posts both fields to the loginsecurid action and navigates on the JSON reply, so element ids in
 * the markup and selectors in the script must stay in step.
 */
namespace ASP {
    #line 1 "..\..\Views\Account\SecurID.vbhtml"
    using System;
    using System.Web;
    using System.Web.Helpers;
    using System.Web.Mvc;
    using System.Web.Mvc.Ajax;
    using System.Web.Mvc.Html;
    using System.Web.Routing;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.WebPages;
    
    #line default
    #line hidden
    
    #line 2 "..\..\Views\Account\SecurID.vbhtml"
    using PasswordstateMobile;
    
    #line default
    #line hidden
    
    
    /// <summary>
    /// Non-generic WebViewPage, so the view has no typed model and all of its output comes from
    /// Execute.
    /// </summary>
    public class _Page_Views_Account_SecurID_vbhtml : System.Web.Mvc.WebViewPage {
        public _Page_Views_Account_SecurID_vbhtml() {
        }
        /// <summary>
        /// Casts the running HttpApplication to global_asax; the cast throws InvalidCastException
        /// if the application object is of any other type.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(Context.ApplicationInstance));
            }
        }
        /// <summary>
        /// Writes the response strictly in call order. WriteLiteral emits markup unchanged, while
        /// Write HTML-encodes its value, which matters for the dynamic title and URLs placed inside
        /// attributes and script strings.
        /// </summary>
        public override void Execute() {
            
            #line 1 "..\..\Views\Account\SecurID.vbhtml"
     // Setting Layout to null keeps any shared layout from wrapping this page, which is why it
     // writes its own doctype, html, head and body.
     Layout = null;

#line default
#line hidden
WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");

WriteLiteral(" runat=\"server\"");

WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");

// Href turns the ~ path into one rooted at the application's virtual directory, so the stylesheet
// and scripts resolve wherever the site is hosted.
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css"), 139), false)
);

WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js"), 232), false)
);

WriteLiteral("></script>\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js"), 303), false)
);

WriteLiteral("></script>\r\n\r\n</head>\r\n<body>\r\n    <div");

WriteLiteral(" id=\"forms\"");

WriteLiteral(" data-role=\"view\"");

WriteLiteral(" data-id=\"mainLayout\"");

WriteLiteral(" data-title=\"");

            
            #line 19 "..\..\Views\Account\SecurID.vbhtml"
// The title lands inside a double-quoted attribute; Write encodes it, so quotes or angle brackets
// in the setting cannot end the attribute early.
Write(SystemSettings.MobileTitle);

#line default
#line hidden
WriteLiteral("\"");

WriteLiteral(" data-init=\"initForm\"");

WriteLiteral(" style=\"padding: 5px;\"");

WriteLiteral(">\r\n        <div");

WriteLiteral(" style=\"padding-left: 15px; padding-right: 15px; padding-top: 15px;\"");

WriteLiteral(">\r\n");

WriteLiteral("            ");

            
            #line 21 "..\..\Views\Account\SecurID.vbhtml"
       // Renders the _Header partial with a model of true, inside the padded container above the
       // prompt text.
       Write(Html.Partial("_Header", true));

#line default
#line hidden
WriteLiteral("\r\n            Please enter your SecurID credentials to authenticate.<br />\r\n\r\n            <ul");

WriteLiteral(" data-role=\"listview\"");

WriteLiteral(" data-style=\"inset\"");

WriteLiteral(" style=\"margin-left: 0px; margin-right: 0px;\"");

WriteLiteral(">\r\n                <li>\r\n                    <label>\r\n                        Username\r\n    " +
"                    <input");

// The id is read by the script's #Username selector, and the name is what the hidden span's
// data-for points at; renaming only one side breaks that link.
WriteLiteral(" id=\"Username\"");

WriteLiteral(" name=\"Username\"");

WriteLiteral(" type=\"text\"");

WriteLiteral(" placeholder=\"Enter Username\"");

WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n                <li>\r\n " +
"                   <label>\r\n                        Passcode\r\n                       " +
" <input");

WriteLiteral(" id=\"Passcode\"");

WriteLiteral(" name=\"Passcode\"");

WriteLiteral(" type=\"password\"");

WriteLiteral(" placeholder=\"Enter Passcode\"");

WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n            </ul" +
">\r\n            <div");

// Target of $msg in the script: failure messages and error response bodies are shown here.
WriteLiteral(" id=\"errors\"");

WriteLiteral(" style=\"color: red; float: left;\"");

WriteLiteral("></div>\r\n            <div");

WriteLiteral(" class=\"validation-summary\"");

WriteLiteral(" style=\"display: none;\"");

WriteLiteral(">\r\n                <!-- Want to hide the inline error messages -->\r\n                <sp" +
"an");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"Username\"");

WriteLiteral("></span>\r\n                <span");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"Passcode\"");

WriteLiteral("></span>\r\n            </div>\r\n\r\n            <span");

WriteLiteral(" style=\"float: right;\"");

WriteLiteral(">\r\n                <a");

WriteLiteral(" data-role=\"button\"");

WriteLiteral(" class=\"nav-button\"");

// data-click names the global authenticateAccount function defined in the script below, which
// Kendo calls when the button is tapped.
WriteLiteral(" data-click=\"authenticateAccount\"");

WriteLiteral(">Login</a><br />\r\n            </span>\r\n        </div>\r\n    </div>\r\n\r\n    <script" +
">\r\n\r\n    var validator = $(\"#forms\").kendoValidator().data(\"kendoValidator\");\r\n" +
"\r\n    function authenticateAccount() {\r\n\r\n        var myUsername = $(\"#Username" +
"\").val();\r\n        var myPasscode = $(\"#Passcode\").val();\r\n        var $ms" +
"g = $(\"#errors\");\r\n\r\n        $.ajax({\r\n            url: \"");

            
            #line 109 "..\..\Views\Account\SecurID.vbhtml"
            // The POST target is resolved on the server from the application root, so the URL
            // string in the script is correct under any virtual directory.
            Write(Url.Content("~/account/loginsecurid"));

#line default
#line hidden
// Both values go as form data named Username and Passcode. The reply is parsed as JSON and read
// for Success, ReturnFlag and Message.
WriteLiteral("\",\r\n            data: { Username: myUsername, Passcode: myPasscode },\r\n         " +
"   dataType: \"json\",\r\n            type: \"POST\",\r\n            success: funct" +
"ion (data) {\r\n                if (data.Success) {\r\n                    $msg.hi" +
"de();\r\n                    if (data.ReturnFlag == \'L\')\r\n                  " +
"      document.location.href = \'");

            
            #line 116 "..\..\Views\Account\SecurID.vbhtml"
                                               // On success with ReturnFlag 'L' the browser goes to
                                               // the application root; success with any other flag
                                               // goes to Passwords/Search below.
                                               Write(Url.Content("~"));

#line default
#line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnUR" +
"L querystring parameter being retained - caused by the forms authetication\r\n     " +
"               else\r\n                        document.location.href = \'");

            
            #line 118 "..\..\Views\Account\SecurID.vbhtml"
                                                   Write(Url.Content("~/Passwords/Search"));

#line default
#line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnUR" +
"L querystring parameter being retained - caused by the forms authetication\r\n     " +
"           } else {\r\n\r\n                    if (data.Messa" +
"ge == \'Brute Force Lockout.\') {\r\n                        document.location.hre" +
"f = \'");

            
            #line 122 "..\..\Views\Account\SecurID.vbhtml"
                                                       // A failure whose Message is exactly 'Brute Force
                                                       // Lockout.' also sends the browser to the lockout
                                                       // page; a differently worded message only gets the
                                                       // timed display.
                                                       Write(Url.Content("~/Account/BruteForceLockout"));

#line default
#line hidden
// A failure message shows for 5000 ms, then is emptied and hidden. A request error puts
// xhr.responseText in the same area with no timeout. Focus moves to Username in a zero-delay
// timeout. The Kendo mobile application is then created on the body with the flat skin.
WriteLiteral("\';\r\n                    }\r\n\r\n                    //" +
"Show the failed login error for 5 seconds\r\n                    $msg.html(data." +
"Message).show();\r\n                    var errorTimer;\r\n                    er" +
"rorTimer = window.setTimeout(function () {\r\n                        $msg.html(" +
"\'\').hide();\r\n                    }, 5000);\r\n                }\r\n           " +
" },\r\n            error: function (xhr, status, error) {\r\n                $ms" +
"g.html(xhr.responseText).show();\r\n            }\r\n        });\r\n    };\r\n\r\n\r\n " +
"   setTimeout(function () {\r\n        $(\"#Username\").focus();\r\n    });\r\n\r\n " +
"   new kendo.mobile.Application($(document.body), {\r\n        skin: \"flat\",\r\n" +
"        hideAddressBar: true,\r\n        transition: \"slide\"\r\n    });\r\n    </s" +
"cript>\r\n\r\n    <style scoped>\r\n        .km-flat .km-switch-handle,\r\n        .k" +
"m-flat .k-slider-selection,\r\n        .km-flat .km-switch-background {\r\n      " +
"      color: #0080af;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        ." +
"km-flat .km-rowinsert,\r\n        .km-flat .km-state-active,\r\n        .km-flat ." +
"km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat .k" +
"m-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n        .k" +
"m-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:hover" +
",\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-scro" +
"ller-refresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n      " +
"  .km-flat .km-popup .k-state-focused,\r\n        .km-flat .km-popup .k-state-sel" +
"ected,\r\n        .km-flat .km-actionsheet > li > a:active,\r\n        .km-flat .k" +
"m-actionsheet > li > a:hover,\r\n        .km-flat li.km-state-active .km-listview" +
"-link,\r\n        .km-flat li.km-state-active .km-listview-label,\r\n        .km-" +
"flat .km-listview-label input[type=radio]:checked,\r\n        .km-flat .km-listvi" +
"ew-label input[type=checkbox]:checked {\r\n            background: #0080af;\r\n    " +
"    }\r\n\r\n        .km-flat .km-filter-wrap > input:focus {\r\n            border" +
"-color: #0080af;\r\n        }\r\n    </style>\r\n\r\n</body>\r\n</html>\r\n\r\n");

        }
    }
}
