/*
 * Renders a mobile view of one password record as HTML and JavaScript for the Kendo UI Mobile
 * library. Execute writes the markup in sequence and splices in server values: the configured
 * title and timeout, app-relative URLs and two session entries. In the browser, the view's init
 * handler builds a DataSource that POSTs to the query-password endpoint. The returned JSON is run
 * through a client-side template into a list view. A logout timer, a Back button whose target
 * comes from the session, and an Exit button complete the page, and a small factory class creates
 * page instances by direct construction.
 */
namespace ASP {
    using System;
    using System.Linq;
    using System.Web;
    using System.Web.Caching;
    using System.Web.SessionState;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    using System.Web.Mvc;
    using System.Web.Mvc.Ajax;
    using System.Web.Helpers;
    using System.Web.WebPages;
    
    
    /// <summary>
    /// Declares no fields of its own; everything written comes from Execute reading the request
    /// context, the session and the system settings at render time.
    /// </summary>
    public class _Page_Views_Passwords_ViewPassword_vbhtml : System.Web.Mvc.WebViewPage {
        
        public _Page_Views_Passwords_ViewPassword_vbhtml() {
        }
        
        /// <summary>
        /// Casts the request's application object to the site's global_asax type; the cast throws
        /// if the running application object is of another type.
        /// </summary>
        protected global::ASP.global_asax ApplicationInstance {
            get {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Output order equals call order. Each WriteLiteral appends fixed text unchanged, while
        /// each Write HTML-encodes its value before appending, so moving a call moves its text in
        /// the page.
        /// </summary>
        public override void Execute() {
            
            #line 3 "..\..\Views\Passwords\viewpassword.vbhtml"

    // Clearing Layout means no shared layout page wraps the output; the literal markup below
    // supplies the whole document, from the doctype to the closing html tag.
    Layout = null;


            
            #line default
            #line hidden
            WriteLiteral("\r\n\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");
            
            #line 10 "..\..\Views\Passwords\viewpassword.vbhtml"
WriteLiteral(" runat=\"server\"");

            
            #line default
            #line hidden
WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");
// WriteAttribute emits the prefix text, then the value, then the suffix; the paired integers are
// positions in the source view, not lengths. Href turns the app-relative '~/' path into a path
// under the application root, so the links still resolve when the site runs in a virtual
// directory.
WriteAttribute("href", Tuple.Create(" href=\"", 134), Tuple.Create("\"", 194)
            
            #line 12 "..\..\Views\Passwords\viewpassword.vbhtml"
, Tuple.Create(Tuple.Create("", 141), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
, 141), false)
);

WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");
WriteAttribute("src", Tuple.Create(" src=\"", 228), Tuple.Create("\"", 275)
            
            #line 13 "..\..\Views\Passwords\viewpassword.vbhtml"
, Tuple.Create(Tuple.Create("", 234), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
, 234), false)
);

WriteLiteral("></script>\r\n    <script");
WriteAttribute("src", Tuple.Create(" src=\"", 299), Tuple.Create("\"", 352)
            
            #line 14 "..\..\Views\Passwords\viewpassword.vbhtml"
, Tuple.Create(Tuple.Create("", 305), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
, 305), false)
);

WriteLiteral("></script>\r\n</head>\r\n<body>\r\n\r\n    <div");
WriteLiteral(" data-role=\"view\"");

WriteLiteral(" data-init=\"initForm\"");

WriteLiteral(" data-title=\"");

            
            #line 19 "..\..\Views\Passwords\viewpassword.vbhtml"
                  // The title goes inside a double-quoted attribute; Write HTML-encodes it, so a
                  // double quote in the setting is written as an entity rather than closing the
                  // attribute.
                  Write(PasswordstateMobile.SystemSettings.MobileTitle);

            
            #line default
            #line hidden
WriteLiteral("\"");

WriteLiteral(" data-use-native-scrolling=\"true\"");

WriteLiteral(">\r\n        <header");
WriteLiteral(" data-role=\"header\"");

WriteLiteral(">\r\n            <div");
WriteLiteral(" data-role=\"navbar\"");

WriteLiteral(">\r\n                <a");
WriteLiteral(" data-align=\"left\"");

WriteLiteral(" data-role=\"button\"");

WriteLiteral(" class=\"nav-button\"");

// navBack and logOff are named here only as strings, and Kendo looks them up as global functions
// when a button is tapped, so renaming either JavaScript function needs the matching data-click
// value changed too.
WriteLiteral(" data-click=\"navBack\"");

WriteLiteral(">Back</a>\r\n                <span");
WriteLiteral(" data-role=\"view-title\"");

WriteLiteral("></span>\r\n                <a");
WriteLiteral(" data-align=\"right\"");

WriteLiteral(" data-role=\"button\"");

WriteLiteral(" class=\"nav-button\"");

WriteLiteral(" data-click=\"logOff\"");

WriteLiteral(">Exit</a>\r\n            </div>\r\n\r\n        </header>\r\n\r\n        <ul");
// This empty list is the mount point that initForm turns into a Kendo list view; the template
// below is found by its own id.
WriteLiteral(" id=\"load-more\"");

WriteLiteral("></ul>\r\n\r\n    </div>\r\n\r\n    <script");
WriteLiteral(" type=\"text/x-kendo-tmpl\"");

WriteLiteral(" id=\"load-more-template\"");

// Content in the text/x-kendo-tmpl block is not run by the browser. In it, #:Field# inserts an
// HTML-encoded field of the record and #if(...){# ... #}# runs client-side JavaScript. Each row's
// display style is therefore copied straight from the matching _Visible field, and the
// account-type icon depends on whether ImageFileName is empty.
WriteLiteral(">\r\n        <ul id=\"password-record\" data-role=\"listview\" data-type=\"group\">\r\n            <li>\r\n                Password Details\r\n                <ul>\r\n                    <li><label>Title: <input type=\"text\" value=\"#:Title#\" /></label></li>\r\n                    <li style=\"display: #:UserName_Visible#;\"><label>UserName: <input type=\"text\" value=\"#:UserName#\" /></label></li>\r\n                    <li style=\"display: #:Description_Visible#;\"><label>Description: <input type=\"text\" value=\"#:Description#\" /></label></li>\r\n                    <li style=\"display: #:Password_Visible#;\"><label><strong>Password:</strong> <input id=\"Password\" type=\"text\" value=\"#:Password#\" /></label></li>\r\n                    <li style=\"display: #:AccountType_Visible#;\">\r\n                        <label>\r\n                            Account Type:\r\n                            #if(ImageFileName == ''){#\r\n                            <input type=\"text\" value=\"\" style=\"background-image: url('");

            
            #line 87 "..\..\Views\Passwords\viewpassword.vbhtml"
                                                                                                                                                       // Default icon, used in the template branch where
                                                                                                                                                       // the record has no ImageFileName.
                                                                                                                                                       Write(Url.Content("~/images/bullet_key.png"));

            
            #line default
            #line hidden
WriteLiteral("\'); background-repeat: no-repeat; background-position: left center; background" +
"-size: 1em 1em;\" />\r\n                            #}else{#\r\n                            " +
"<input type=\"text\" value=\"\" style=\"background-image: url(\'");

            
            #line 89 "..\..\Views\Passwords\viewpassword.vbhtml"
                                                                                                                                                   // The Kendo placeholder is part of the path handed
                                                                                                                                                   // to Url.Content. For the browser template to fill
                                                                                                                                                   // in each record's image name, #:ImageFileName# must
                                                                                                                                                   // come out of Url.Content and Write intact. When it
                                                                                                                                                   // does, a record with ImageFileName 'key.png' in an
                                                                                                                                                   // application at /app gets
                                                                                                                                                   // /app/images/lookupimages/key.png.
                                                                                                                                                   Write(Url.Content("~/images/lookupimages/#:ImageFileName#"));

            
            #line default
            #line hidden
WriteLiteral("'); background-repeat: no-repeat; background-position: left center; background-size: 1em 1em;\" />\r\n                            #}#  \r\n                            \r\n                            <input type=\"text\" value=\"#:AccountType#\" style=\"padding-left: 1.5em;\" />\r\n                        </label>\r\n                    </li>\r\n                    <li style=\"display: #:GenericField1_Visible#;\"><label>#:GenericField1_Label#: <input type=\"text\" value=\"#:GenericField1#\" /></label></li>\r\n                    <li style=\"display: #:GenericField2_Visible#;\"><label>#:GenericField2_Label#: <input type=\"text\" value=\"#:GenericField2#\" /></label></li>\r\n                    <li style=\"display: #:GenericField3_Visible#;\"><label>#:GenericField3_Label#: <input type=\"text\" value=\"#:GenericField3#\" /></label></li>\r\n                    <li style=\"display: #:GenericField4_Visible#;\"><label>#:GenericField4_Label#: <input type=\"text\" value=\"#:GenericField4#\" /></label></li>\r\n                    <li style=\"display: #:GenericField5_Visible#;\"><label>#:GenericField5_Label#: <input type=\"text\" value=\"#:GenericField5#\" /></label></li>\r\n                    <li style=\"display: #:GenericField6_Visible#;\"><label>#:GenericField6_Label#: <input type=\"text\" value=\"#:GenericField6#\" /></label></li>\r\n                    <li style=\"display: #:GenericField7_Visible#;\"><label>#:GenericField7_Label#: <input type=\"text\" value=\"#:GenericField7#\" /></label></li>\r\n                    <li style=\"display: #:GenericField8_Visible#;\"><label>#:GenericField8_Label#: <input type=\"text\" value=\"#:GenericField8#\" /></label></li>\r\n                    <li style=\"display: #:GenericField9_Visible#;\"><label>#:GenericField9_Label#: <input type=\"text\" value=\"#:GenericField9#\" /></label></li>\r\n                    <li style=\"display: #:GenericField10_Visible#;\"><label>#:GenericField10_Label#: <input type=\"text\" value=\"#:GenericField10#\" /></label></li>\r\n                    <li style=\"display: #:URL_Visible#;\"><label>URL: <input type=\"text\" value=\"#:URL#\" /></label></li>\r\n                    <li style=\"display: #:ExpiryDate_Visible#;\"><label>Expiry Date: <input type=\"text\" value=\"#:ExpiryDate#\" /></label></li>\r\n                </ul>\r\n            </li>\r\n\r\n            <li id=\"Notes\">\r\n                Notes\r\n                <ul>\r\n                    <li>\r\n                        <div>\r\n                            #if(Notes != ''){#\r\n                            #:Notes#\r\n                            #}else{#\r\n                            No notes have been added.\r\n                            #}#\r\n                        </div>\r\n                    </li>\r\n                </ul>\r\n\r\n            </li>\r\n        </ul>\r\n    </script>\r\n\r\n    <script>\r\n\r\n        function initForm() {\r\n\r\n            var dataSource = new kendo.data.DataSource({\r\n                type: \"json\",\r\n                transport: {\r\n                    read: {\r\n                        url: \"");

            
            #line 158 "..\..\Views\Passwords\viewpassword.vbhtml"
                         // The read is a POST with a JSON content type, and the page adds no
                         // record identifier to it. The JSON reply becomes the list view's items,
                         // each rendered with the template above.
                         Write(Url.Content("~/passwords/querypassword"));

            
            #line default
            #line hidden
WriteLiteral("\",\r\n                        type: \"POST\",\r\n                        dataType: \"json\",\r\n                        contentType: \"application/json; charset=utf-8\"\r\n                    }\r\n                }\r\n            });\r\n\r\n            $(\"#load-more\").kendoMobileListView({\r\n                dataSource: dataSource,\r\n                template: $(\"#load-more-template\").text()\r\n            })\r\n        }\r\n\r\n        var logoutTimer; //Used so we can clear/reset the time if needed\r\n        setLogoutTimer()\r\n\r\n        //This function is being called from the read operation in the kendo datasource, and it's required to reset the timer if a user is searching through different Password Lists,\r\n        //otherwise it could timeout why the user is active on the screen\r\n        function setLogoutTimer() {\r\n\r\n            clearTimeout(logoutTimer);\r\n\r\n            var mobileTimeout = '");

            
            #line 185 "..\..\Views\Passwords\viewpassword.vbhtml"
                          // The timeout setting is written into a JavaScript string literal, and
                          // 1000 * mobileTimeout * 60 coerces it to a number of minutes. For
                          // example, '15' gives 900000 ms, so the redirect comes 15 minutes after
                          // the timer is set. setLogoutTimer runs once as the script loads, and it
                          // clears any pending timer first, so a later call restarts the countdown
                          // instead of stacking a second one.
                          Write(PasswordstateMobile.SystemSettings.MobileTimeout);

            
            #line default
            #line hidden
WriteLiteral("\';\r\n\r\n            logoutTimer = window.setTimeout(function () {\r\n                wind" +
"ow.location.href = \'");

            
            #line 188 "..\..\Views\Passwords\viewpassword.vbhtml"
                               // The redirect replaces the current page even if the user is still
                               // reading it; activity on the page does not restart the countdown
                               // unless setLogoutTimer is called again.
                               Write(Url.Content("~/Account/LogOff"));

            
            #line default
            #line hidden
WriteLiteral("\';\r\n            }, 1000 * mobileTimeout * 60);\r\n\r\n        }\r\n\r\n        function nav" +
"Back() {\r\n            var homePage = \'");

            
            #line 195 "..\..\Views\Passwords\viewpassword.vbhtml"
                      // Session values are baked into quoted JavaScript strings at render time, so
                      // navBack uses them as they stood then. A missing session entry writes
                      // nothing, leaving an empty string, and the search branch is taken.
                      Write(Session["MobileHomePage"]);

            
            #line default
            #line hidden
WriteLiteral("\';\r\n            if (homePage == \'L\') {\r\n                var PasswordListID = \'");

            
            #line 197 "..\..\Views\Passwords\viewpassword.vbhtml"
                                 // Only used when the home page is 'L'. For a PasswordListID of
                                 // 42, Back goes to ~/Passwords?id=42, resolved against the
                                 // application root.
                                 Write(Session["PasswordListID"]);

            
            #line default
            #line hidden
WriteLiteral("\';\r\n                document.location.href = \'");

            
            #line 198 "..\..\Views\Passwords\viewpassword.vbhtml"
                                     Write(Url.Content("~/Passwords?id="));

            
            #line default
            #line hidden
WriteLiteral("\' + PasswordListID;\r\n            }\r\n            else\r\n                document" +
".location.href = \'");

            
            #line 201 "..\..\Views\Passwords\viewpassword.vbhtml"
                                 // Any home page value other than 'L', including an empty one,
                                 // sends Back to the search page.
                                 Write(Url.Content("~/Passwords/Search"));

            
            #line default
            #line hidden
WriteLiteral("\';\r\n        }\r\n\r\n        function logOff() {\r\n            document.location.href" +
" = \'");

            
            #line 206 "..\..\Views\Passwords\viewpassword.vbhtml"
                             // Exit and the expired timer share this log-off URL, so changing that
                             // route means updating both Url.Content calls.
                             Write(Url.Content("~/Account/LogOff"));

            
            #line default
            #line hidden
// The Kendo mobile Application is created at the end of the body, after initForm and the other
// handlers are defined, so the function already exists when the view initialises and fires
// data-init. The flat skin matches the kendo.mobile.flat stylesheet linked in the head.
WriteLiteral("';\r\n        }\r\n    </script>\r\n\r\n    <style scoped>\r\n        .passwordList h2 {\r\n            font-size: 1.1em;\r\n            line-height: 1.2em;\r\n            margin: 0;\r\n            padding: 0;\r\n            height: 1.2em;\r\n            overflow: auto;\r\n        }\r\n\r\n        .passwordList p {\r\n            font-size: 1em;\r\n            margin: 0;\r\n            padding: .3em .7em 0;\r\n        }\r\n\r\n        .pullImage {\r\n            width: 1em;\r\n            height: 1em;\r\n            margin-left: .5em;\r\n            vertical-align: middle;\r\n        }\r\n\r\n        .navTag:active {\r\n            background: #0080af !important;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        .km-flat .km-rowinsert,\r\n        .km-flat .km-state-active,\r\n        .km-flat .km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat .km-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n        .km-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:hover,\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-scroller-refresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n        .km-flat .km-popup .k-state-focused,\r\n        .km-flat .km-popup .k-state-selected,\r\n        .km-flat .km-actionsheet > li > a:active,\r\n        .km-flat .km-actionsheet > li > a:hover,\r\n        .km-flat li.km-state-active .km-listview-link,\r\n        .km-flat li.km-state-active .km-listview-label,\r\n        .km-flat .km-listview-label input[type=radio]:checked,\r\n        .km-flat .km-listview-label input[type=checkbox]:checked {\r\n            background: #0080af;\r\n        }\r\n\r\n        .km -flat.km - filter - wrap > input : focus() {\r\n            border-color: #0080af;\r\n        }\r\n    </style>\r\n    <script>\r\n        new kendo.mobile.Application($(document.body), {\r\n            skin: \"flat\",\r\n            hideAddressBar: true\r\n        });\r\n    </script>\r\n</body>\r\n</html>\r\n");

        }
    }
}
namespace __ASP {
    using System;
    using System.Linq;
    
    
    /// <summary>
    /// Holder of a single creation method; the private constructor keeps the class itself from
    /// being instantiated.
    /// </summary>
    internal class FastObjectFactory_app_web_viewpassword_vbhtml_4ba6d678 {
        
        private FastObjectFactory_app_web_viewpassword_vbhtml_4ba6d678() {
        }
        
        /// <summary>
        /// Returns a new page instance on every call; nothing is cached or shared between requests
        /// here.
        /// </summary>
        public static object Create_ASP__Page_Views_Passwords_ViewPassword_vbhtml() {
            return new ASP._Page_Views_Passwords_ViewPassword_vbhtml();
        }
    }
}
