/*
 * Renders a standalone mobile sign-in page where the user enters a username and device name and
 * asks for a push approval. Execute writes the whole HTML document in one pass, with server values
 * such as the title and app-relative URLs merged into the markup and script. The embedded script
 * drives the flow in the browser. It posts the form to SendDuoPush, then polls LoginDuoPush every
 * five seconds until it succeeds, is locked out or gets another failure message. FastObjectFactory
 * gives a way to create the page object without reflection.
 */
#pragma warning disable 1591

namespace ASP
{
    #line hidden
    using System;
    using System.IO;
    using System.Web;
    using System.Web.Helpers;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.WebPages;
    using System.Web.Mvc;
    using System.Web.Mvc.Ajax;
    using System.Web.Mvc.Html;
    using System.Web.Optimization;
    using System.Web.Routing;
    using System.Web.WebPages.Html;
    
    
    #line 2 "..\..\account\duo.vbhtml"
    using PasswordstateMobile;
    
    #line default
    #line hidden
    using WebMatrix.Data;
    
    #line 1 "..\..\account\duo.vbhtml"
    using WebMatrix.WebData;
    
    #line default
    #line hidden
    
    /// <summary>
    /// Has no layout or model of its own. All output comes from Execute, which writes markup
    /// straight to the page's output in document order.
    /// </summary>
    public class _Page_Views_Account_Duo_vbhtml : System.Web.Mvc.WebViewPage
    {
        public _Page_Views_Account_Duo_vbhtml()
        {
        }
        /// <summary>
        /// Casts the current HTTP context's application instance to global_asax. It gives typed
        /// access to the application object, and the cast throws if the running application is of
        /// another type.
        /// </summary>
        protected global_asax ApplicationInstance
        {
            get
            {
                return ((global_asax)(Context.ApplicationInstance));
            }
        }
        /// <summary>
        /// Each Write and WriteLiteral call appends to the response in sequence, so the order of
        /// calls is the order of the HTML. Moving a call moves that fragment in the page.
        /// </summary>
        public override void Execute()
        {
            
            #line 4 "..\..\account\duo.vbhtml"
      
        // Clearing Layout makes this view emit a complete document itself, from the doctype to the
        // closing html tag, rather than being wrapped in a shared layout.
        Layout = null;

            
            #line default
            #line hidden
WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html");

WriteLiteral(">\r\n<head");

WriteLiteral(" runat=\"server\"");

WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");

// Href resolves the app-relative "~/" path against the application root. The stylesheet and
// scripts then load correctly when the site runs under a virtual directory.
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
    
    #line 15 "..\..\account\duo.vbhtml"
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
    
    #line default
    #line hidden
, 139), false)
);

WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
    
    #line 16 "..\..\account\duo.vbhtml"
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
    
    #line default
    #line hidden
, 232), false)
);

WriteLiteral("></script>\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
    
    #line 17 "..\..\account\duo.vbhtml"
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
    
    #line default
    #line hidden
, 303), false)
);

WriteLiteral("></script>\r\n\r\n</head>\r\n<body>\r\n    <div");

WriteLiteral(" id=\"forms\"");

WriteLiteral(" data-role=\"view\"");

WriteLiteral(" data-id=\"mainLayout\"");

WriteLiteral(" data-title=\"");

            
            #line 22 "..\..\account\duo.vbhtml"
                                                                        // Write HTML-encodes the configured mobile title
                                                                        // before placing it inside the data-title attribute,
                                                                        // so quotes in the setting cannot end the attribute
                                                                        // early.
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

            
            #line 24 "..\..\account\duo.vbhtml"
       // Renders the shared _Header partial with true as its model.
       Write(Html.Partial("_Header", true));

            
            #line default
            #line hidden
WriteLiteral("\r\n            Please enter your Duo credentials to authenticate.<br />\r\n\r\n");

WriteLiteral("            <ul");

WriteLiteral(" data-role=\"listview\"");

WriteLiteral(" data-style=\"inset\"");

WriteLiteral(" style=\"margin-left: 0px; margin-right: 0px;\"");

WriteLiteral(">\r\n                <li>\r\n                    <label>\r\n                        Username\r\n" +
"                        <input");

WriteLiteral(" id=\"Username\"");

WriteLiteral(" name=\"Username\"");

WriteLiteral(" type=\"text\"");

WriteLiteral(" placeholder=\"Enter Username\"");

// The required attribute is what the Kendo validator created later in the script checks against
// the Username field.
WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n                <li>\r\n  " +
"                  <label>\r\n                        Device\r\n                        <input");

WriteLiteral(" id=\"DeviceName\"");

WriteLiteral(" name=\"DeviceName\"");

WriteLiteral(" type=\"text\"");

WriteLiteral(" placeholder=\"Device Name\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n            </ul>\r\n      " +
"      <div");

// Status and error messages from both AJAX calls are written here as HTML and shown or hidden by
// the script.
WriteLiteral(" id=\"errors\"");

WriteLiteral(" style=\"color: red; float: left;\"");

WriteLiteral("></div>\r\n            <div");

// Holds the validator's inline message for Username inside a hidden container, so that message is
// kept off screen.
WriteLiteral(" class=\"validation-summary\"");

WriteLiteral(" style=\"display: none;\"");

WriteLiteral(">\r\n                <!-- Want to hide the inline error messages -->\r\n                <sp" +
"an");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"Username\"");

WriteLiteral("></span>\r\n            </div>\r\n\r\n            <span");

WriteLiteral(" style=\"float: right;\"");

WriteLiteral(">\r\n                <img");

// The spinner is hidden as soon as the script runs. It is shown only while the push request is in
// flight.
WriteLiteral(" id=\"loadingImage\"");

WriteAttribute("src", Tuple.Create(" src=\"", 1733), Tuple.Create("\"", 1776)
    
    #line 54 "..\..\account\duo.vbhtml"
                , Tuple.Create(Tuple.Create("", 1739), Tuple.Create<System.Object, System.Int32>(Url.Content("~/images/loading2.gif")
    
    #line default
    #line hidden
, 1739), false)
);

WriteLiteral(" style=\"width: 1em; height: 1em;\"");

WriteLiteral(" />\r\n                <a");

WriteLiteral(" data-role=\"button\"");

WriteLiteral(" id=\"SendDuoButton\"");

WriteLiteral(" class=\"nav-button\"");

// Kendo Mobile calls the script function named here when the button is tapped. The name must match
// the function defined below.
WriteLiteral(" data-click=\"sendDouPush\"");

// When the push post succeeds, the inputs are disabled and the button fades out, which stops a
// second push while polling runs.
WriteLiteral(">Send Push</a>\r\n            </span>\r\n        </div>\r\n    </div>\r\n\r\n    <scrip" +
"t>\r\n             \r\n    $(\"#loadingImage\").hide();\r\n\r\n    var validator = $(\"#forms\")" +
".kendoValidator().data(\"kendoValidator\");\r\n\r\n    function sendDouPush() {\r\n\r\n     " +
"   var myUsername = $(\"#Username\").val();\r\n        var myDeviceName = $(\"#DeviceNa" +
"me\").val();\r\n        var $msg = $(\"#errors\");\r\n        $msg.html(\'Sending...\').s" +
"how();\r\n\r\n        $(\"#loadingImage\").show();\r\n\r\n        $.ajax({\r\n            url: " +
"\"");

            
            #line 75 "..\..\account\duo.vbhtml"
           // Url.Content turns the app-relative path into a root-relative URL that is written into
           // the script's ajax call.
           Write(Url.Content("~/account/SendDuoPush"));

            
            #line default
            #line hidden
// On success, one poll is scheduled for five seconds later, and each later poll schedules the next
// one. For example, a push accepted at t=0 is checked at 5 s, 10 s and so on for as long as the
// reply is "Waiting for Acceptance". On failure, the message is shown for five seconds and the
// inputs stay enabled for a retry.
WriteLiteral(@""",
            data: { Username: myUsername, DeviceName: myDeviceName },
            dataType: ""json"",
            type: ""POST"",
            success: function (data) {
                if (data.Success) {
                    //We don't need any redirection yet
                    $(""#SendDuoButton"").fadeOut('1000');
                    $(""#Username"").prop('disabled', true);
                    $(""#DeviceName"").prop('disabled', true);
                    $(""#loadingImage"").hide();
                    $msg.html(data.Message).show();

                    var checkAuthTimer;
                    checkAuthTimer = window.setTimeout(function () {
                        authenticateAccount();
                    }, 5000);
                } else {

                    if (data.Message == 'Brute Force Lockout.') {
                        document.location.href = '");

            
            #line 99 "..\..\account\duo.vbhtml"
                                             // The lockout check compares the exact message text,
                                             // so the server must return "Brute Force Lockout."
                                             // word for word for the redirect to happen.
                                             Write(Url.Content("~/Account/BruteForceLockout"));

            
            #line default
            #line hidden
// The script still sets the error message and its hide timer after assigning location.href, and
// these run until the browser leaves the page.
WriteLiteral(@"';
                    }

                    $(""#loadingImage"").hide();

                    //Show the failed login error for 5 seconds
                    $msg.html(data.Message).show();
                    var errorTimer;
                    errorTimer = window.setTimeout(function () {
                        $msg.html('').hide();
                    }, 5000);
                }
            },
            error: function (xhr, status, error) {
                $msg.html(xhr.responseText).show();
            }
        });
    };

    function authenticateAccount() {
               
        var myUsername = $(""#Username"").val();
        var $msg = $(""#errors"");

        $.ajax({
            url: """);

            
            #line 126 "..\..\account\duo.vbhtml"
           // This poll posts no form data, only the request itself. The server has to match the
           // request to the earlier push from whatever else the request carries.
           Write(Url.Content("~/account/LoginDuoPush"));

            
            #line default
            #line hidden
// On success the destination depends on ReturnFlag. 'L' sends the browser to the site root, and
// any other value goes to the password search page.
WriteLiteral(@""",
            dataType: ""json"",
            type: ""POST"",
            success: function (data) {
                if (data.Success) {
                    $msg.hide();
                    if (data.ReturnFlag == 'L')
                        document.location.href = '");

            
            #line 130 "..\..\account\duo.vbhtml"
                                             // Url.Content("~") gives the application root, so the
                                             // redirect stays inside the app when it is hosted
                                             // under a sub-path.
                                             Write(Url.Content("~"));

            
            #line default
            #line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnU" +
"RL querystring parameter being retained - caused by the forms authetication\r\n    " +
"                else\r\n                        document.location.href = \'");

            
            #line 131 "..\..\account\duo.vbhtml"
                                             Write(Url.Content("~/Passwords/Search"));

            
            #line default
            #line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the return" +
"URL querystring parameter being retained - caused by the forms authetication\r\n  " +
"              } else {\r\n\r\n                    if (data.Message == \'Brute Force Lock" +
"out.\') {\r\n                        document.location.href = \'");

            
            #line 136 "..\..\account\duo.vbhtml"
                                             // This is the same exact-text lockout check as after
                                             // the push request, applied to each poll reply.
                                             Write(Url.Content("~/Account/BruteForceLockout"));

            
            #line default
            #line hidden
// Only the "Waiting for Acceptance" reply keeps the polling loop alive. Any other failure message
// ends it and re-enables the inputs and button so the user can send a new push. The empty
// setTimeout defers focusing Username until the current script has finished. The Kendo Mobile
// application is created last, over the body, and it turns the data-role markup into mobile
// widgets.
WriteLiteral(@"';
                    }

                    if (data.Message == 'Waiting for Acceptance') {
                        $msg.html(data.Message).show();
                        var checkAuthTimer;
                        checkAuthTimer = window.setTimeout(function () {
                            authenticateAccount();
                        }, 5000);
                    }
                    else {
                        //Show the failed login error for 5 seconds
                        $msg.html(data.Message).show();
                        $(""#Username"").prop('disabled', false);
                        $(""#DeviceName"").prop('disabled', false);
                        $(""#SendDuoButton"").fadeIn('1000');
                        var errorTimer;
                        errorTimer = window.setTimeout(function () {
                            $msg.html('').hide();
                        }, 5000);
                    }
                }
            },
            error: function (xhr, status, error) {
                $msg.html(xhr.responseText).show();
            }
        });
    };


    setTimeout(function () {
        $(""#Username"").focus();
    });

    new kendo.mobile.Application($(document.body), {
        skin: ""flat"",
        hideAddressBar: true,
        transition: ""slide""
    });
</script>

    <style scoped>
        .km-flat .km-switch-handle,
        .km-flat .k-slider-selection,
        .km-flat .km-switch-background {
            color: #0080af;
        }

        .km-flat .km-loader,
        .km-flat .km-rowinsert,
        .km-flat .km-state-active,
        .km-flat .km-scroller-pull,
        .km-flat .k-slider-selection,
        .km-flat .km-touch-scrollbar,
        .km-flat .km-pages .km-current-page,
        .km-flat .k-slider .k-draghandle,
        .km-flat .k-slider .k-draghandle:hover,
        .km-flat .km-tabstrip .km-state-active,
        .km-flat .km-scroller-refresh.km-load-more,
        .km-flat .km-popup .k-state-hover,
        .km-flat .km-popup .k-state-focused,
        .km-flat .km-popup .k-state-selected,
        .km-flat .km-actionsheet > li > a:active,
        .km-flat .km-actionsheet > li > a:hover,
        .km-flat li.km-state-active .km-listview-link,
        .km-flat li.km-state-active .km-listview-label,
        .km-flat .km-listview-label input[type=radio]:checked,
        .km-flat .km-listview-label input[type=checkbox]:checked {
            background: #0080af;
        }

        .km-flat .km-filter-wrap > input:focus {
            border-color: #0080af;
        }
    </style>

</body>
</html>

");

        }
    }
}
namespace __ASP
{
    using System;
    using System.IO;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Hosting;
    using System.Web.Routing;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    
    /// <summary>
    /// Provides a direct factory method for the page type. The runtime can then construct the view
    /// with a plain constructor call.
    /// </summary>
    static internal class FastObjectFactory_app_web_duo_vbhtml_5f83eb8c
    {
        /// <summary>
        /// Returns a new page instance on every call. No instance is cached or shared between
        /// requests.
        /// </summary>
        public static object Create_ASP__Page_Views_Account_Duo_vbhtml()
        {
            return new ASP._Page_Views_Account_Duo_vbhtml();
        }
    }
}
#pragma warning restore 1591
