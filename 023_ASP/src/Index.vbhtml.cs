/*
 * Renders a standalone mobile page that lists password lists using Kendo UI Mobile and jQuery.
 * Execute writes the document head, then one view whose init handler builds a list view. That list
 * view is backed by a data source that POSTs search filters to home/passwordlists, uses a
 * client-side row template, and relies on scripts for an inactivity logout timer, navigation and
 * log off. The mobile title, the timeout setting and the session's maximum record count are
 * written into markup and script text at render time. The closing script creates the Kendo mobile
 * application, which initializes the view and so runs the list setup defined earlier in the page.
 */
using System;

namespace ASP {
public class _Page_Views_Home_Index_vbhtml : System.Web.Mvc.WebViewPage {
    /// <summary>
    /// Casts the current context's application instance to global_asax; the cast throws
    /// InvalidCastException if the application object is of any other type.
    /// </summary>
    protected global_asax ApplicationInstance {
        get {
            return ((global_asax)(Context.ApplicationInstance));
        }
    }
    public override void Execute() {
        
       
    // A null layout means this page emits the whole HTML document itself, with no shared layout
    // wrapped around it.
    Layout = null;

        
WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");
WriteLiteral(" runat=\"server\"");
WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");
// WriteAttribute emits the href between its prefix and suffix, and Href resolves the leading "~"
// against the application root so the stylesheet loads under any virtual directory.
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
, 139), false)
);
WriteLiteral(" rel=\"stylesheet\"");
WriteLiteral(" />\r\n    <script");
WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
, 232), false)
);
WriteLiteral("></script>\r\n    <script");
WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
, 303), false)
);
WriteLiteral("></script>        \r\n</head>\r\n<body>\r\n    \r\n    <div");
WriteLiteral(" data-role=\"view\"");
// data-init names the function Kendo calls once, when this view is first initialized, to set up
// the list and its data source.
WriteLiteral(" data-init=\"mobileListViewPressToLoadMore\"");
WriteLiteral(" data-title=\"");
            
                                                       // Write HTML-encodes the setting value before it
                                                       // goes into the attribute.
                                                       Write(PasswordstateMobile.SystemSettings.MobileTitle);

            
WriteLiteral("\"");
WriteLiteral(">\r\n        <header");
WriteLiteral(" data-role=\"header\"");
WriteLiteral(">\r\n            <div");
WriteLiteral(" data-role=\"navbar\"");
WriteLiteral(">\r\n                <span");
WriteLiteral(" data-role=\"view-title\"");
WriteLiteral("></span>\r\n                <a");
WriteLiteral(" data-align=\"right\"");
WriteLiteral(" data-role=\"button\"");
WriteLiteral(" class=\"nav-button\"");
WriteLiteral(" data-click=\"logOff\"");
WriteLiteral(">Exit</a>\r\n            </div>\r\n\r\n        </header>\r\n\r\n        <footer");
WriteLiteral(" data-role=\"footer\"");
WriteLiteral(">\r\n            <div");
WriteLiteral(" id=\"footer\"");
// The footer starts hidden; the data source change handler decides when to show it and replaces
// its text.
WriteLiteral(" style=\"text-align: center; background-color: #f4f4f4; border-top: solid; border-top-" +
"color: #cfcfcf; border-width: 1px; display: none;\"");
WriteLiteral(">\r\n                Displaying a maximum of ");
            
                                     // If the session holds no value, Write emits nothing here,
                                     // and the sentence has no number until the change handler
                                     // rewrites the footer.
                                     Write(Session["MobileMaxRecords"]);

            
WriteLiteral(" records.\r\n            </div>\r\n        </footer>\r\n\r\n        <ul");
WriteLiteral(" id=\"load-more\"");
WriteLiteral("></ul>\r\n    </div>\r\n\r\n    <script");
WriteLiteral(" type=\"text/x-kendo-tmpl\"");
WriteLiteral(" id=\"load-more-template\"");
// In Kendo template syntax, #...# runs JavaScript on the client and #:Field# inserts the
// HTML-encoded field of each data item; rows with an empty ImageFileName fall back to the default
// key icon.
WriteLiteral(">\r\n        <a id=\"navTag\">\r\n            <div class=\"passwordList\">\r\n                #if(" +
"ImageFileName == \'\'){#\r\n                <img src=\"");
            
                    Write(Url.Content("~/images/bullet_key.png"));

            
WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}else{#\r\n            " +
"    <img src=\"");
            
                    // Url.Content only resolves the leading "~"; the #:ImageFileName# placeholder
                    // passes through unchanged, and Kendo fills it in for each row.
                    Write(Url.Content("~/images/lookupimages/#:ImageFileName#"));

            
WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}#                \r" +
"\n                <h2>#:PasswordList#</h2>\r\n                <p>#:CombinedTree" +
"Path#</p>\r\n            </div>\r\n        </a>\r\n    </script>\r\n\r\n<script>\r\n\r\n   " +
" var logoutTimer; //Used so we can clear/reset the time if needed\r\n\r\n    //Thi" +
"s function is being called from the read operation in the kendo datasource, a" +
"nd it\'s required to reset the timer if a user is searching through different" +
" Password Lists,\r\n    //otherwise it could timeout why the user is active on " +
"the screen\r\n    function setLogoutTimer() {\r\n\r\n        clearTimeout(logoutTime" +
"r);\r\n\r\n        var mobileTimeout = \'");
            
                       // The timeout is written inside a quoted string, and the multiplication
                       // below coerces it to a number. For example, a setting of 5 gives 1000 * 5
                       // * 60 = 300000 ms, which is five minutes without a read before the
                       // redirect to log off.
                       Write(PasswordstateMobile.SystemSettings.MobileTimeout);

            
WriteLiteral("\';\r\n\r\n        logoutTimer = window.setTimeout(function () {\r\n            windo" +
"w.location.href = \'");
            
                          Write(Url.Content("~/Account/LogOff"));

            
WriteLiteral("\';\r\n        }, 1000 * mobileTimeout * 60);\r\n\r\n    }\r\n\r\n    function mob" +
"ileListViewPressToLoadMore() {\r\n        var dataSource = new kendo.data.DataSo" +
"urce({\r\n            type: \"json\",\r\n            transport: {\r\n                re" +
"ad: {\r\n                    url: \"");
            
                    Write(Url.Content("~/home/passwordlists"));

            
// parameterMap runs before each request. Every read restarts the logout timer, so a user who keeps
// searching is not logged out. The options are sent as the JSON body only when a filter exists;
// otherwise the body is null. Because serverFiltering is on, each change in the search box
// triggers a new POST.
WriteLiteral("\",\r\n                    type: \"POST\",\r\n                    dataType: \"json\",\r\n" +
"                    contentType: \"application/json; charset=utf-8\"\r\n                },\r\n" +
"                parameterMap: function (options, operation) {\r\n" +
"                    //When clicking on the X in the filter textbox, it appends \"filter\":null to the parameters, which breaks the parameters in our contro" +
"ller.\r\n                    //Instead, we will test if filter is null or not here, and" +
" exclude it from the parameters being returned\r\n\r\n" +
"                    if (operation == \"read\") {\r\n                        setLogoutTimer();\r\n                    }\r\n\r\n" +
"                    if (options.filter != null)\r\n                        return JSON.stringify(options);\r\n" +
"                    else {\r\n                        return null;\r\n                    }\r\n                }\r\n            },\r\n" +
"            serverPaging: false,\r\n            serverFiltering: true,\r\n            change: function (e) {\r\n" +
"                //We\'re using the dataSource\'s change event to either hide or" +
" show the Max Records footer\r\n                var maxRecords = \'");
            
                             // The session value is embedded as a string and compared after
                             // parseInt. With a maximum of 50 and 50 items returned, the footer
                             // reports the cap, signalling that the list may be cut short. With 0
                             // items it says no records were found, and otherwise it hides. A
                             // missing value gives parseInt('') = NaN, which never equals the
                             // total.
                             Write(Session["MobileMaxRecords"]);

            
WriteLiteral("\';\r\n                if (parseInt(maxRecords) == parseInt(dataSource.total())" +
") {\r\n                    $(\"#footer\").text(\'Displaying a maximum of \' + maxRe" +
"cords + \' records.\');\r\n                    $(\"#footer\").show();\r\n             " +
"   }\r\n                else {\r\n                    if (parseInt(dataSource.to" +
"tal()) == 0) {\r\n                        $(\"#footer\").text(\'No records found.\');\r" +
"\n                        $(\"#footer\").show();\r\n                    }\r\n        " +
"            else\r\n                        $(\"#footer\").hide();\r\n                }\r" +
"\n            }\r\n        });\r\n\r\n        $(\"#load-more\").kendoMobileListView({" +
"\r\n            dataSource: dataSource,\r\n            template: $(\"#load-more-tem" +
"plate\").text(),\r\n            filterable: {\r\n                placeholder: \"Sea" +
"rch Password Lists...\"\r\n            },\r\n            click: function (e) {\r\n   " +
"             NavPasswordList(e.dataItem.PasswordListID);\r\n            }\r\n      " +
"  })\r\n    } //mobileListViewPressToLoadMore\r\n\r\n    function NavPasswordList" +
"(PasswordListID) {\r\n        var navURL = \'");
            
                 // Url.Content("~") supplies the application root that prefixes the Passwords URL,
                 // so the link carrying the clicked list's ID resolves under the app's own path.
                 Write(Url.Content("~"));

            
WriteLiteral("\' + \'Passwords?id=\' + PasswordListID;\r\n        document.location.href = " +
"navURL;\r\n    }\r\n\r\n    function logOff() {\r\n        document.location.href =" +
" \'");
            
                     // logOff is bound to the Exit button through data-click and redirects to the
                     // same LogOff action that the inactivity timer uses.
                     Write(Url.Content("~/Account/LogOff"));

            
// The application is created only after the view markup and all function definitions, because
// creating it initializes the view and fires data-init. If it ran earlier,
// mobileListViewPressToLoadMore and the template element would not yet exist.
WriteLiteral("\';\r\n    }\r\n</script>\r\n\r\n    <style scoped>\r\n        .passwordList h2 {" +
"\r\n            font-size: 1.1em;\r\n            line-height: 1.2em;\r\n            " +
"margin: 0;\r\n            padding: 0;\r\n            height: 1.2em;\r\n            ov" +
"erflow: auto;\r\n        }\r\n\r\n        .passwordList p {\r\n            font-size:" +
" 1em;\r\n            margin: 0;\r\n            padding: .3em .7em 0;\r\n        }" +
"\r\n\r\n        .pullImage {\r\n            width: 1em;\r\n            height: 1em;" +
"\r\n            float: left;\r\n            margin-right: .5em;\r\n            ma" +
"rgin-top: .2em;\r\n        }\r\n\r\n        .navTag:active {\r\n            backgrou" +
"nd: #0080af !important;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        " +
".km-flat .km-rowinsert,\r\n        .km-flat .km-state-active,\r\n        .km-flat" +
" .km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat" +
" .km-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n        " +
".km-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:ho" +
"ver,\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-s" +
"croller-refresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n   " +
"     .km-flat .km-popup .k-state-focused,\r\n        .km-flat .km-popup .k-stat" +
"e-selected,\r\n        .km-flat .km-actionsheet > li > a:active,\r\n        .km-fl" +
"at .km-actionsheet > li > a:hover,\r\n        .km-flat li.km-state-active .km-lis" +
"tview-link,\r\n        .km-flat li.km-state-active .km-listview-label,\r\n        " +
".km-flat .km-listview-label input[type=radio]:checked,\r\n        .km-flat .km-l" +
"istview-label input[type=checkbox]:checked {\r\n            background: #0080af;\r" +
"\n        }\r\n\r\n        .km -flat.km - filter - wrap > input : focus() {\r\n            bor" +
"der-color: #0080af;\r\n        }\r\n    </style>\r\n    <script>\r\n        new kendo" +
".mobile.Application($(document.body), {\r\n            skin: \"flat\",\r\n         " +
"   hideAddressBar: true\r\n        });\r\n    </script>\r\n</body>\r\n</html>");
        }
    }
}
