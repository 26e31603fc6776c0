/*
 * Renders a standalone mobile login page where a user enters a user ID and a verification code,
 * then posts both by AJAX and navigates according to the JSON reply. Execute writes the whole HTML
 * document in order as literal fragments, and inserts app-resolved URLs, the configured mobile
 * title and the _Header partial between them. The embedded script reads the two inputs by their
 * ids, posts them to the LoginGoogle action, and redirects to the app root, the password search
 * page or the lockout page depending on the reply. A separate static factory hands out new page
 * instances on request.
 */
#pragma warning disable 1591

namespace ASP
{
    using System;
    
    public class _Page_Views_Account_Google_vbhtml : System.Web.Mvc.WebViewPage
    {
        public _Page_Views_Account_Google_vbhtml()
        {
        }
        /// <summary>
        /// Casts the running application object to global_asax, so this throws InvalidCastException
        /// if the application instance is of any other type.
        /// </summary>
        protected global_asax ApplicationInstance
        {
            get
            {
                return ((global_asax)(Context.ApplicationInstance));
            }
        }
        public override void Execute()
        {
// The page writes its own DOCTYPE, head and body, so no layout may wrap it; setting a layout here
// would nest two html documents.
Layout = null;

WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");

WriteLiteral(" runat=\"server\"");

WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");

// Href turns the "~/" path into one rooted at the application, so the stylesheet resolves whether
// the app sits at the site root or under a virtual directory; the false flag sends the value
// through the encoding Write path instead of writing it as a literal.
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
            
            #line 10 "..\..\Views\Account\Google.vbhtml"
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
            
            #line default
            #line hidden
, 139), false)
);

WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");

// jQuery has to be emitted before the Kendo mobile script, because Kendo extends the jQuery object
// and would fail to load without it.
WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
            
            #line 11 "..\..\Views\Account\Google.vbhtml"
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
            
            #line default
            #line hidden
, 232), false)
);

WriteLiteral("></script>\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
            
            #line 12 "..\..\Views\Account\Google.vbhtml"
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
            
            #line default
            #line hidden
, 303), false)
);

WriteLiteral("></script>\r\n\r\n</head>\r\n<body>\r\n    <div");

WriteLiteral(" id=\"forms\"");

// Kendo mobile treats this div as a view, and the data-title written next becomes the title shown
// for that view.
WriteLiteral(" data-role=\"view\"");

WriteLiteral(" data-id=\"mainLayout\"");

WriteLiteral(" data-title=\"");

            
            #line 16 "..\..\Views\Account\Google.vbhtml"
         // Write HTML-encodes the title, so quotes or angle brackets in the setting cannot end the
         // data-title attribute early.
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

            
            #line 18 "..\..\Views\Account\Google.vbhtml"
       // Passes true as the model of the _Header partial, which is rendered inline inside the
       // padded container.
       Write(Html.Partial("_Header", true));

            
            #line default
            #line hidden
WriteLiteral("\r\n            Please enter your UserID and Google Code to authenticate.<br />\r\n\r\n            <ul");

WriteLiteral(" data-role=\"listview\"");

WriteLiteral(" data-style=\"inset\"");

WriteLiteral(" style=\"margin-left: 0px; margin-right: 0px;\"");

WriteLiteral(">\r\n                <li>\r\n                    <label>\r\n                        UserID\r\n                        <input");

WriteLiteral(" id=\"UserID\"");

WriteLiteral(" name=\"UserID\"");

WriteLiteral(" type=\"text\"");

WriteLiteral(" placeholder=\"Enter UserID\"");

// The required attributes are what the Kendo validator created in the script checks for these
// fields.
WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n                <li>\r\n                    <label>\r\n                        Google Code\r\n                        <input");

// The ids of both inputs must match the jQuery selectors in authenticateAccount, which reads the
// values by id rather than by submitting a form.
WriteLiteral(" id=\"GoogleVerificationCode\"");

WriteLiteral(" name=\"GoogleVerificationCode\"");

WriteLiteral(" type=\"password\"");

WriteLiteral(" placeholder=\"Enter Code\"");

WriteLiteral(" required=\"required\"");

WriteLiteral(" />\r\n                    </label>\r\n                </li>\r\n            </ul>\r\n            <div");

WriteLiteral(" id=\"errors\"");

WriteLiteral(" style=\"color: red; float: left;\"");

WriteLiteral("></div>\r\n            <div");

WriteLiteral(" class=\"validation-summary\"");

WriteLiteral(" style=\"display: none;\"");

// Kendo places a field's validation message in the k-invalid-msg element whose data-for names that
// field, so putting both targets inside this hidden div keeps the messages out of view.
WriteLiteral(">\r\n                <!-- Want to hide the inline error messages -->\r\n                <span");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"UserID\"");

WriteLiteral("></span>\r\n                <span");

WriteLiteral(" class=\"k-invalid-msg\"");

WriteLiteral(" data-for=\"GoogleVerificationCode\"");

WriteLiteral("></span>\r\n            </div>\r\n\r\n            <span");

WriteLiteral(" style=\"float: right;\"");

WriteLiteral(">\r\n                <a");

WriteLiteral(" data-role=\"button\"");

WriteLiteral(" id=\"LoginButton\"");

WriteLiteral(" class=\"nav-button\"");

// Kendo calls the authenticateAccount function defined in the script below when the button is
// tapped; renaming either one breaks the login.
WriteLiteral(" data-click=\"authenticateAccount\"");

WriteLiteral(">Login</a><br />\r\n            </span>\r\n        </div>\r\n    </div>\r\n\r\n    <script>\r\n\r\n    var validator = $(\"#forms\").kendoValidator().data(\"kendoValidator\");\r\n        \r\n    function authenticateAccount() {\r\n\r\n        var myUserID = $(\"#UserID\").val();\r\n        var myGoogleVerificationCode = $(\"#GoogleVerificationCode\").val();\r\n        var $msg = $(\"#errors\");\r\n\r\n        $.ajax({\r\n            url: \"");

            
            #line 76 "..\..\Views\Account\Google.vbhtml"
             // Url.Content resolves the app-relative action path, so the POST reaches the right
             // URL when the app runs under a virtual directory.
             Write(Url.Content("~/account/LoginGoogle"));

            
            #line default
            #line hidden
// A reply with Success and ReturnFlag 'L' sends the browser to the app root; any other successful
// reply goes to the password search page, and both are full page loads.
WriteLiteral("\",\r\n            data: { UserID: myUserID, GoogleVerificationCode: myGoogleVerificationCode },\r\n            dataType: \"json\",\r\n            type: \"POST\",\r\n            success: function (data) {\r\n                if (data.Success) {\r\n                    $msg.hide();\r\n                    if (data.ReturnFlag == \'L\')\r\n                        document.location.href = \'");

            
            #line 85 "..\..\Views\Account\Google.vbhtml"
                                             Write(Url.Content("~"));

            
            #line default
            #line hidden
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnURL querystring parameter being retained - caused by the forms authetication\r\n                    else\r\n                        document.location.href = \'");

            
            #line 87 "..\..\Views\Account\Google.vbhtml"
                                             Write(Url.Content("~/Passwords/Search"));

            
            #line default
            #line hidden
// The lockout redirect only fires when Message equals that exact text, so a change to the server's
// wording silently turns it into an ordinary error message.
WriteLiteral("\'; //We need to use .href here instead of app.navigatate, to prevent the returnURL querystring parameter being retained - caused by the forms authetication\r\n                } else {\r\n\r\n                    if (data.Message == \'Brute Force Lockout.\') {\r\n                        document.location.href = \'");

            
            #line 91 "..\..\Views\Account\Google.vbhtml"
                                             Write(Url.Content("~/Account/BruteForceLockout"));

            
            #line default
            #line hidden
// Execution continues after the lockout redirect is set, so the message still shows until the new
// page loads; other failures show for 5000 ms and are then cleared, transport errors show the raw
// response text, and the zero-delay timeout focuses UserID once the current script finishes.
WriteLiteral("\';\r\n                    }\r\n\r\n                    //Show the failed login error for 5 seconds\r\n                    $msg.html(data.Message).show();\r\n                    var errorTimer;\r\n                    errorTimer = window.setTimeout(function () {\r\n                        $msg.html(\'\').hide();\r\n                    }, 5000);\r\n                }\r\n            },\r\n            error: function (xhr, status, error) {\r\n                $msg.html(xhr.responseText).show();\r\n            }\r\n        });\r\n    };\r\n\r\n\r\n    setTimeout(function () {\r\n        $(\"#UserID\").focus();\r\n    });\r\n\r\n    new kendo.mobile.Application($(document.body), {\r\n        skin: \"flat\",\r\n        hideAddressBar: true,\r\n        transition: \"slide\"\r\n    });\r\n    </script>\r\n\r\n    <style scoped>\r\n        .km-flat .km-switch-handle,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat .km-switch-background {\r\n            color: #0080af;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        .km-flat .km-rowinsert,\r\n        .km-flat .km-state-active,\r\n        .km-flat .km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat .km-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n        .km-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:hover,\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-scroller-refresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n        .km-flat .km-popup .k-state-focused,\r\n        .km-flat .km-popup .k-state-selected,\r\n        .km-flat .km-actionsheet > li > a:active,\r\n        .km-flat .km-actionsheet > li > a:hover,\r\n        .km-flat li.km-state-active .km-listview-link,\r\n        .km-flat li.km-state-active .km-listview-label,\r\n        .km-flat .km-listview-label input[type=radio]:checked,\r\n        .km-flat .km-listview-label input[type=checkbox]:checked {\r\n            background: #0080af;\r\n        }\r\n\r\n        .km-flat .km-filter-wrap > input:focus {\r\n            border-color: #0080af;\r\n        }\r\n    </style>\r\n\r\n</body>\r\n</html>\r\n");

        }
    }
}
namespace __ASP {
    
    
    /// <internalonly/>
    /// <summary>
    ///Helps the prejitter precreate instances of specific classes in the Website assembly.    ///All methods have to be static and are called by the prejit code.
    ///For internal use only. Do not use this class directly from your code.
    ///</summary>
    internal class FastObjectFactory_app_web_google_vbhtml_5f83eb8c {
        
        /// <summary>
        /// The private constructor leaves the static Create method as the only way to use this
        /// type.
        /// </summary>
        private FastObjectFactory_app_web_google_vbhtml_5f83eb8c() {
        }
        
        /// <summary>
        /// Each call returns a new page object, so no rendering state is shared between requests.
        /// </summary>
        public static object Create_ASP__Page_Views_Account_Google_vbhtml() {
            return new ASP._Page_Views_Account_Google_vbhtml();
        }
    }
}
