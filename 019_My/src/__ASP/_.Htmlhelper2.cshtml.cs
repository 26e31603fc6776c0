/*
 * Serves a mobile sign-in page that uses a temporary PIN sent by email. The factory class only
 * hands out new page instances, and the page's Execute method writes the whole HTML document in
 * order, including an inline script that drives the sign-in. In the browser, emailPin posts the
 * UserID and, on success, startCountDown and updatePinTimer call each other to count the PIN's
 * lifetime down once a minute. authenticateAccount then posts UserID and PinNumber and redirects
 * on the result. The script variable tempPinCodeExpires is seeded from a server setting and is the
 * only state the three script functions share.
 */
namespace __ASP
{
    #line hidden
    /// <summary>
    /// Holds a single static creation method; nothing else in it carries state.
    /// </summary>
    internal class FastObjectFactory_app_web_temppincode_vbhtml_5f83eb8c
    {
        /// <summary>
        /// Private, so the class is never instantiated and is used only through its static method.
        /// </summary>
        private FastObjectFactory_app_web_temppincode_vbhtml_5f83eb8c()
        {
        }

        /// <summary>
        /// Returns a fresh page instance on every call, typed as object so callers need no
        /// reference to the page type.
        /// </summary>
        public static object Create_ASP__Page_Views_Account_TempPinCode_vbhtml()
        {
            return new ASP._Page_Views_Account_TempPinCode_vbhtml();
        }

    }
}

namespace ASP
{
    #line hidden
    using System;
    using System.Data.Common;
    using System.Data.SqlClient;
    using System.IO;
    using System.IO.Compression;
    using System.Security.Cryptography;
    using System.Transactions;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Configuration;
    using System.Web.DynamicData;
    using System.Web.Helpers;
    using System.Web.Http;
    using System.Web.Http.ModelBinding;
    using System.Web.Http.OData;
    using System.Web.Http.OData.Builder;
    using System.Web.Http.OData.Extensions;
    using System.Web.Http.OData.Query;
    using System.Web.Http.Routing;
    using System.Web.Mvc;
    using System.Web.Mvc.Ajax;
    using System.Web.Mvc.Html;
    using System.Web.Mvc.Routing;
    using System.Web.Profile;
    using System.Web.Routing;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.WebPages;
    using ASP;
    
    
    /// <summary>
    /// A view page with no model type, so Execute reads only the server settings, Html and Url
    /// helpers.
    /// </summary>
    public class _Page_Views_Account_TempPinCode_vbhtml : System.Web.Mvc.WebViewPage
    {
        public _Page_Views_Account_TempPinCode_vbhtml()
        {
        }
        protected global_asax ApplicationInstance
        {
            get
            {
                // Casts the running application object; if it is not a global_asax this throws
                // InvalidCastException rather than returning null.
                return ((global_asax)(Context.ApplicationInstance));
            }
        }
        /// <summary>
        /// Every Write and WriteLiteral appends to the response in call order, so moving a call
        /// moves its text in the page and can split tags or attributes.
        /// </summary>
        public override void Execute()
        {
// With no layout the page emits its own full html, head and body instead of being wrapped in a
// shared template.
Layout = null;

WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");

#line 4 "..\..\Views\Account\TempPinCode.vbhtml"
WriteLiteral(" runat=\"server\"");

WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");

#line 6 "..\..\Views\Account\TempPinCode.vbhtml"
// The integers paired with each piece are positions in the view source and do not change the
// output; Href resolves the leading ~ against the application root, so under root /app the link
// becomes /app/Content/....
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
, 139), false)
);

#line default
#line hidden
WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");

#line 7 "..\..\Views\Account\TempPinCode.vbhtml"
WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
, 232), false)
);

#line default
#line hidden
WriteLiteral("></script>\r\n    <script");

#line 8 "..\..\Views\Account\TempPinCode.vbhtml"
WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
, 303), false)
);

#line default
#line hidden
WriteLiteral("></script>\r\n\r\n</head>\r\n<body>\r\n    <div");

WriteLiteral(" id=\"forms\"");

WriteLiteral(" data-role=\"view\"");

WriteLiteral(" data-id=\"mainLayout\"");

WriteLiteral(" data-title=\"");

#line 11 "..\..\Views\Account\TempPinCode.vbhtml"
// Write HTML-encodes the title, so a quote inside it cannot end the data-title attribute early.
Write(PasswordstateMobile.SystemSettings.MobileTitle);

#line default
#line hidden
WriteLiteral("\"");

WriteLiteral(" data-init=\"initForm\"");

WriteLiteral(" style=\"padding: 5px;\"");

WriteLiteral(">\r\n        <div");

WriteLiteral(" style=\"padding-left: 15px; padding-right: 15px; padding-top: 15px;\"");

WriteLiteral(">\r\n");

WriteLiteral("            ");

#line 13 "..\..\Views\Account\TempPinCode.vbhtml"
// Renders the _Header partial with the model true; the helper returns HTML markup that Write does
// not encode again.
Write(Html.Partial("_Header", true));

#line default
#line hidden
WriteLiteral("\r\n            Enter your UserID, Email the Pin Code, then finish authenticating.<b" +
"r />\r\n\r\n            <ul");

WriteLiteral(" data-role=\"listview\"");

WriteLiteral(" data-style=\"inset\"");

WriteLiteral(" style=\"margin-left: 0px; margin-right: 0px;\"");

WriteLiteral(">\r\n                <li>\r\n                    <label>\r\n                        Use" +
"rID\r\n                        <input");

// The script reads this field by its id, and it also matches the data-for of the hidden message
// span below.
WriteLiteral(" id=\"UserID\"");

WriteLiteral(" name=\"UserID\"");

WriteLiteral(" type=\"text\"");

WriteLiteral(" placeholder=\"Enter UserID\"");

WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n                <li>\r" +
"\n                    <label>\r\n                        Pin Code\r\n                 " +
"       <input");

// Starts disabled from the script and is enabled only after a PIN email has been requested
// successfully.
WriteLiteral(" id=\"PinNumber\"");

WriteLiteral(" name=\"PinNumber\"");

WriteLiteral(" type=\"password\"");

WriteLiteral(" placeholder=\"Enter Pin Code\"");

WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n            </ul>\r\n      " +
"      <div");

// The script keeps this div as $msg for progress, countdown and server error text.
WriteLiteral(" id=\"errors\"");

WriteLiteral(" style=\"color: red; float: left;\"");

WriteLiteral("></div>\r\n            <div");

WriteLiteral(" class=\"validation-summary\"");

WriteLiteral(" style=\"display: none;\"");

WriteLiteral(">\r\n                <!-- Want to hide the inline error messages -->\r\n                <spa" +
"n");

// Each span's data-for names an input, so Kendo places that field's validation message here inside
// the hidden block.
WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"UserID\"");

WriteLiteral("></span>\r\n                <span");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"PinNumber\"");

WriteLiteral("></span>\r\n            </div>\r\n\r\n            <span");

WriteLiteral(" style=\"float: right;\"");

WriteLiteral(">\r\n                <a");

WriteLiteral(" data-role=\"button\"");

// Hidden from the start by the script; data-click wires it to authenticateAccount once the
// countdown begins.
WriteLiteral(" id=\"LoginButton\"");

WriteLiteral(" class=\"nav-button\"");

WriteLiteral(" data-click=\"authenticateAccount\"");

WriteLiteral(">Login</a>\r\n                <img");

WriteLiteral(" id=\"loadingImage\"");

// Url.Content turns the ~ path into an absolute path under the application root.
WriteAttribute("src", Tuple.Create(" src=\"", 1958), Tuple.Create("\"", 2001)
, Tuple.Create(Tuple.Create("", 1964), Tuple.Create<System.Object, System.Int32>(Url.Content("~/images/loading2.gif")
, 1964), false)
);

WriteLiteral(" style=\"width: 1em; height: 1em;\"");

WriteLiteral(" />\r\n                <a");

WriteLiteral(" data-role=\"button\"");

// data-click wires this button to emailPin, which greys it out with the k-disabled class defined
// in the style block.
WriteLiteral(" id=\"EmailPinButton\"");

WriteLiteral(" class=\"nav-button\"");

WriteLiteral(" data-click=\"emailPin\"");

WriteLiteral(">Email Pin</a><br />\r\n            </span>\r\n        </div>\r\n    </div>\r\n\r\n    " +
"<script>\r\n\r\n        //Set some initial variables, and disable some controls\r\n        va" +
"r tempPinCodeExpires = \'");

#line 75 "..\..\Views\Account\TempPinCode.vbhtml"
// The setting is written inside a single-quoted script string, and the script uses parseInt on it,
// so it acts as a count of minutes; a value of 5 becomes '5'.
Write(PasswordstateMobile.SystemSettings.TempPinCodeExpires);

#line default
#line hidden
// On failure the handler waits 5 seconds, then clears UserID and re-enables the button; the ajax
// error handler shows responseText but leaves the button disabled and the loading image visible.
WriteLiteral("\';\r\n        var $msg = $(\"#errors\");\r\n        \r\n        $(\"#LoginButton\").hide();" +
"\r\n        $(\"#loadingImage\").hide();\r\n        $(\"#PinNumber\").prop(\'disabled\', true" +
");\r\n\r\n        function emailPin() {\r\n            $(\"#EmailPinButton\").prop(\'disabled" +
"\', true);\r\n            $(\"#EmailPinButton\").addClass(\"k-disabled\");\r\n            $(" +
"\"#loadingImage\").show();\r\n            $(\"#PinNumber\").prop(\'disabled\', true)\r\n\r\n     " +
"       var myUserID = $(\"#UserID\").val();\r\n            $msg.html(\'Emailing Pin Cod" +
"e...\').show();\r\n\r\n            $.ajax({\r\n                url: \"");

#line 93 "..\..\Views\Account\TempPinCode.vbhtml"
// Target of the email request; it receives only the UserID.
Write(Url.Content("~/account/InitiateEmailPinCode"));

#line default
#line hidden
WriteLiteral("\",\r\n                data: { UserID: myUserID },\r\n                dataType: \"js" +
"on\",\r\n                type: \"POST\",\r\n                success: function (data) {\r\n    " +
"                if (data.Success) {\r\n                        startCountDown();\r" +
"\n                    } else {\r\n\r\n                        if (data.Message == \'Brute " +
"Force Lockout.\') {\r\n                            document.location.href = \'");

#line 104 "..\..\Views\Account\TempPinCode.vbhtml"
// The client redirects only when Message equals this exact text; any other failure text is shown
// and then cleared.
Write(Url.Content("~/Account/BruteForceLockout"));

#line default
#line hidden
// Worked count: with tempPinCodeExpires '3', startCountDown shows "3 minutes" after 1 second, and
// updatePinTimer waits 59 seconds, lowers it to 2 and calls startCountDown again, so each minute
// costs 60 seconds in total. Every pass re-enables PinNumber and hides the email button, and
// repeating that is harmless.
WriteLiteral("\';\r\n                        }\r\n\r\n                        //Show the fai" +
"led login error for 5 seconds\r\n                        $msg.html(data.Message).sho" +
"w();\r\n                        var errorTimer;\r\n                        errorTime" +
"r = window.setTimeout(function () {\r\n                            $msg.html(\'\').hide" +
"();\r\n                            $(\"#EmailPinButton\").prop(\'disabled\', false);\r\n    " +
"                        $(\"#EmailPinButton\").removeClass(\"k-disabled\");\r\n          " +
"                  $(\"#loadingImage\").hide();\r\n                            $(\"#User" +
"ID\").val(\'\');\r\n                            $(\"#UserID\").focus();\r\n               " +
"         }, 5000);\r\n                    }\r\n                },\r\n                err" +
"or: function (xhr, status, error) {\r\n                    $msg.html(xhr.responseTe" +
"xt).show();\r\n                }\r\n            });\r\n\r\n        }\r\n\r\n\r\n        function " +
"startCountDown() {\r\n            var emailPinCodeTimer;\r\n            emailPinCodeTi" +
"mer = window.setTimeout(function () {\r\n\r\n                $(\"#PinNumber\").prop(\'di" +
"sabled\', false)\r\n                $(\"#EmailPinButton\").hide();\r\n                $(" +
"\"#loadingImage\").hide();\r\n                $(\"#LoginButton\").show();\r\n           " +
"     $(\"#PinNumber\").focus();\r\n                                \r\n                " +
"if (parseInt(tempPinCodeExpires) <= parseInt(0)) {\r\n                    //Before r" +
"edirecting back to the login page, we need an ajax call to clear the temporary pin" +
" code\r\n                    $.ajax({\r\n                        url: \"");

#line 142 "..\..\Views\Account\TempPinCode.vbhtml"
// This POST has no success or error handler, and the redirect on the next lines runs at once
// without waiting for its response.
Write(Url.Content("~/account/ClearTempPinCode"));

#line default
#line hidden
WriteLiteral("\",\r\n                        dataType: \"json\",\r\n                        type" +
": \"POST\"\r\n                    });\r\n\r\n                    document.location.hre" +
"f = \'");

#line 147 "..\..\Views\Account\TempPinCode.vbhtml"
// Reached once the count is 0 or less, which also covers a setting of 0 on the very first pass.
Write(Url.Content("~/Account/login"));

#line default
#line hidden
// The value 1 gets the singular "minute" and every other value gets "minutes"; updatePinTimer is
// called only on the branch that does not redirect.
WriteLiteral("\';\r\n                }\r\n                else\r\n                    if (pa" +
"rseInt(tempPinCodeExpires) == parseInt(1))\r\n                        $msg.html(\'Pi" +
"n expires in \' + tempPinCodeExpires + \' minute...\').show();\r\n                   " +
" else\r\n                        $msg.html(\'Pin expires in \' + tempPinCodeExpires +" +
" \' minutes...\').show();\r\n\r\n                updatePinTimer()\r\n            }, 10" +
"00);\r\n        }\r\n\r\n        function updatePinTimer() {\r\n            var emailPin" +
"CodeTimer;\r\n            emailPinCodeTimer = window.setTimeout(function () {\r\n    " +
"            tempPinCodeExpires = parseInt(tempPinCodeExpires - 1);\r\n              " +
"  startCountDown();\r\n            }, 59000);\r\n        }\r\n\r\n        function authent" +
"icateAccount() {\r\n\r\n            var myUserID = $(\"#UserID\").val();\r\n            v" +
"ar myPinNumber = $(\"#PinNumber\").val();\r\n            var $msg = $(\"#errors\");\r\n\r\n" +
"\r\n            $.ajax({\r\n                url: \"");

#line 174 "..\..\Views\Account\TempPinCode.vbhtml"
// Receives both UserID and PinNumber; the JSON result carries Success, Message and ReturnFlag.
Write(Url.Content("~/account/logintemppincode"));

#line default
#line hidden
// On success a ReturnFlag of L sends the user to the application root, and any other flag sends
// them to the password search page.
WriteLiteral("\",\r\n                data: { UserID: myUserID, PinNumber: myPinNumber },\r\n  " +
"              dataType: \"json\",\r\n                type: \"POST\",\r\n                s" +
"uccess: function (data) {\r\n                    if (data.Success) {\r\n              " +
"          $msg.hide();\r\n                        if (data.ReturnFlag == \'L\')\r\n      " +
"                      document.location.href = \'");

#line 182 "..\..\Views\Account\TempPinCode.vbhtml"
// Url.Content("~") yields the root path itself, for example / or /app/.
Write(Url.Content("~"));

#line default
#line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the retur" +
"nURL querystring parameter being retained - caused by the forms authetication\r\n    " +
"                    else\r\n                            document.location.href = " +
"\'");

#line 184 "..\..\Views\Account\TempPinCode.vbhtml"
// Used for every successful login whose ReturnFlag is not L.
Write(Url.Content("~/Passwords/Search"));

#line default
#line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnU" +
"RL querystring parameter being retained - caused by the forms authetication\r\n      " +
"              } else {\r\n\r\n                        if (data.Message == \'Brute Force" +
" Lockout.\') {\r\n                            document.location.href = \'");

#line 189 "..\..\Views\Account\TempPinCode.vbhtml"
Write(Url.Content("~/Account/BruteForceLockout"));

#line default
#line hidden
// After 5 seconds a failed login puts the expiry message back instead of clearing it, while the
// minute countdown keeps running on its own timers. The trailing setTimeout with no delay focuses
// UserID on the next tick, once the script has finished. The Kendo mobile application built on the
// body turns the data-role elements into widgets, which makes the data-click and data-init
// attributes take effect.
WriteLiteral("\';\r\n                        }\r\n\r\n                        //Show the fai" +
"led login error for 5 seconds\r\n                        $msg.html(data.Message).sho" +
"w();\r\n                        var errorTimer;\r\n                        errorTime" +
"r = window.setTimeout(function () {\r\n                            //$msg.html(\'\').h" +
"ide();\r\n                            if (parseInt(tempPinCodeExpires) == parseInt(1" +
"))\r\n                                $msg.html(\'Pin expires in \' + tempPinCodeExpir" +
"es + \' minute...\').show();\r\n                            else\r\n                " +
"                $msg.html(\'Pin expires in \' + tempPinCodeExpires + \' minutes...\'" +
").show();\r\n                        }, 5000);\r\n                    }\r\n            " +
"    },\r\n                error: function (xhr, status, error) {\r\n               " +
"     $msg.html(xhr.responseText).show();\r\n                }\r\n            });\r" +
"\n        };\r\n\r\n\r\n        setTimeout(function () {\r\n            $(\"#UserID\").fo" +
"cus();\r\n        });\r\n\r\n        new kendo.mobile.Application($(document.body), {\r\n " +
"           skin: \"flat\",\r\n            hideAddressBar: true,\r\n            transi" +
"tion: \"slide\"\r\n        });\r\n    </script>\r\n\r\n    <style scoped>\r\n        .k-disab" +
"led {\r\n            pointer-events: none !important;\r\n            opacity: 0.5 !i" +
"mportant;\r\n        }\r\n\r\n        .km-flat .km-switch-handle,\r\n        .km-flat ." +
"k-slider-selection,\r\n        .km-flat .km-switch-background {\r\n            colo" +
"r: #0080af;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        .km-flat .km-row" +
"insert,\r\n        .km-flat .km-state-active,\r\n        .km-flat .km-scroller-pull,\r" +
"\n        .km-flat .k-slider-selection,\r\n        .km-flat .km-touch-scrollbar,\r\n  " +
"      .km-flat .km-pages .km-current-page,\r\n        .km-flat .k-slider .k-draghan" +
"dle,\r\n        .km-flat .k-slider .k-draghandle:hover,\r\n        .km-flat .km-tabs" +
"trip .km-state-active,\r\n        .km-flat .km-scroller-refresh.km-load-more,\r\n   " +
"     .km-flat .km-popup .k-state-hover,\r\n        .km-flat .km-popup .k-state-focu" +
"sed,\r\n        .km-flat .km-popup .k-state-selected,\r\n        .km-flat .km-action" +
"sheet > li > a:active,\r\n        .km-flat .km-actionsheet > li > a:hover,\r\n        ." +
"km-flat li.km-state-active .km-listview-link,\r\n        .km-flat li.km-state-active" +
" .km-listview-label,\r\n        .km-flat .km-listview-label input[type=radio]:check" +
"ed,\r\n        .km-flat .km-listview-label input[type=checkbox]:checked {\r\n        " +
"    background: #0080af;\r\n        }\r\n\r\n        .km-flat .km-filter-wrap > input:" +
"focus {\r\n            border-color: #0080af;\r\n        }\r\n    </style>\r\n\r\n</body>\r\n" +
"</html>\r\n");

        }
    }
}
#pragma warning restore 1591
