/*
 * Renders a complete mobile HTML page for searching password records. Static markup is written in
 * order through WriteLiteral, and server values are spliced into both the markup and the inline
 * JavaScript: the configured title, the session's maximum record count, the timeout, the resolved
 * URLs and the id query value. In the browser, a Kendo mobile list view is bound to a data source
 * that POSTs the filter as JSON to passwords/searchpasswords. Each read restarts an inactivity
 * timer that redirects to Account/LogOff, and tapping a row navigates to ViewPassword with that
 * row's list and password ids.
 */
namespace ASP
{
    using System;
    using System.Linq;
    using System.Web;
    using System.Web.Helpers;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.WebPages;
    
    
    public class _Page_Views_Passwords_Search_vbhtml : global::System.Web.Mvc.WebViewPage
    {
        public _Page_Views_Passwords_Search_vbhtml()
        {
        }
        /// <summary>
        /// Uses a direct cast rather than as, so it throws InvalidCastException if the running
        /// application object is not global_asax.
        /// </summary>
        protected global::ASP.global_asax ApplicationInstance
        {
            get
            {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        /// <summary>
        /// Output is produced in exactly the order of these Write calls, so moving a call moves
        /// that fragment in the response.
        /// </summary>
        public override void Execute()
        {
            
            #line 3 "..\..\Views\Passwords\Search.vbhtml"
            
            #line default
            #line hidden
            // With no layout page, this view must emit the whole document itself, from the doctype
            // through the closing html tag.
            this.Layout = null;
            
            #line default
            #line hidden
            
            #line 4 "..\..\Views\Passwords\Search.vbhtml"
WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");

WriteLiteral(" runat=\"server\"");

WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");

// Href resolves the ~ path against the application root, so the stylesheet still loads when the
// site runs under a virtual directory.
WriteAttribute("href", Tuple.Create(" href=\"", 132), Tuple.Create("\"", 192)
            
            #line 7 "..\..\Views\Passwords\Search.vbhtml"
, Tuple.Create(Tuple.Create("", 139), Tuple.Create<System.Object, System.Int32>(Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css")
, 139), false)
);

WriteLiteral(" rel=\"stylesheet\"");

WriteLiteral(" />\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 226), Tuple.Create("\"", 273)
            
            #line 8 "..\..\Views\Passwords\Search.vbhtml"
, Tuple.Create(Tuple.Create("", 232), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js")
, 232), false)
);

WriteLiteral("></script>\r\n    <script");

WriteAttribute("src", Tuple.Create(" src=\"", 297), Tuple.Create("\"", 350)
            
            #line 9 "..\..\Views\Passwords\Search.vbhtml"
, Tuple.Create(Tuple.Create("", 303), Tuple.Create<System.Object, System.Int32>(Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js")
, 303), false)
);

WriteLiteral("></script>\r\n</head>\r\n<body>\r\n\r\n    <div");

WriteLiteral(" data-role=\"view\"");

// Kendo looks up this name as a global function and calls it when the view initialises; it is
// defined in the script block further down.
WriteLiteral(" data-init=\"mobileListViewPressToLoadMore\"");

WriteLiteral(" data-title=\"");

            
            #line 13 "..\..\Views\Passwords\Search.vbhtml"
// Write HTML-encodes the value, so a quote in the configured title cannot close the data-title
// attribute early.
Write(PasswordstateMobile.SystemSettings.MobileTitle);

            
            #line default
            #line hidden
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

// Binds the Exit button to the logOff function defined in the inline script.
WriteLiteral(" data-click=\"logOff\"");

WriteLiteral(">Exit</a>\r\n            </div>\r\n\r\n        </header>\r\n\r\n        <footer");

WriteLiteral(" data-role=\"footer\"");

WriteLiteral(">\r\n            <div");

WriteLiteral(" id=\"footer\"");

// The footer starts hidden; the data source change handler below sets its text and shows or hides
// it after each read.
WriteLiteral(" style=\"text-align: center; background-color: #f4f4f4; border-top: solid; border-top-" +
"color: #cfcfcf; border-width: 1px; display: none;\"");

WriteLiteral(">\r\n                Displaying a maximum of ");

            
            #line 27 "..\..\Views\Passwords\Search.vbhtml"
Write(Session["MobileMaxRecords"]);

            
            #line default
            #line hidden
WriteLiteral(" records.\r\n            </div>\r\n        </footer>\r\n\r\n        <ul");

WriteLiteral(" id=\"load-more\"");

WriteLiteral("></ul>\r\n    </div>\r\n\r\n    <script");

WriteLiteral(" type=\"text/x-kendo-tmpl\"");

WriteLiteral(" id=\"load-more-template\"");

// Kendo template: #...# runs JavaScript and #:field# writes the HTML-encoded field, so rows with
// an empty ImageFileName get the default key icon.
WriteLiteral(">\r\n        <a id=\"navTag\">\r\n            <div class=\"passwordList\">\r\n                #" +
"if(ImageFileName == \'\'){#\r\n                <img src=\"");

            
            #line 36 "..\..\Views\Passwords\Search.vbhtml"
Write(Url.Content("~/images/bullet_key.png"));

            
            #line default
            #line hidden
WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}else{#\r\n                <img src=\"");

            
            #line 38 "..\..\Views\Passwords\Search.vbhtml"
// The #:ImageFileName# placeholder is passed through Url.Content unchanged and filled in by the
// Kendo template on the client, so the image path is resolved per row in the browser.
Write(Url.Content("~/images/lookupimages/#:ImageFileName#"));

            
            #line default
            #line hidden
// Description is rendered only when it is not an empty string, while Title always appears.
WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}#  \r\n                <h2>#:PasswordList#</h2>\r\n         " +
"       <p>#:CombinedTreePath#</p>\r\n                <p>                    \r\n      " +
"              <strong>Title:</strong> #:Title#<br />\r\n                    #if(Descr" +
"iption != \'\'){#\r\n                    <strong>Description:</strong> #:Description#\r\n   " +
"                 #}#\r\n                </p>\r\n            </div>\r\n        </a>\r\n    </scri" +
"pt>\r\n\r\n    <script>\r\n\r\n        var logoutTimer; //Used so we can clear/reset the time if need" +
"ed\r\n\r\n        //This function is being called from the read operation in the kendo datasource" +
", and it\'s required to reset the timer if a user is searching through different Password Lists,\r\n        //otherwise it could timeout why the user is active on the screen\r\n        function setLogoutTimer() {\r\n\r\n            clearTimeout(logoutTimer);\r\n\r\n            var mobileTimeout = \'");

            
            #line 66 "..\..\Views\Passwords\Search.vbhtml"
                            // The value lands inside a JavaScript string, and the multiplication
                            // coerces it to a number of minutes; for example, 15 gives 1000 * 15 *
                            // 60 = 900000 ms before redirecting.
                            Write(PasswordstateMobile.SystemSettings.MobileTimeout);

            
            #line default
            #line hidden
WriteLiteral("\';\r\n\r\n            logoutTimer = window.setTimeout(function () {\r\n                wind" +
"ow.location.href = \'");

            
            #line 69 "..\..\Views\Passwords\Search.vbhtml"
                                  // Timer expiry and the Exit button both go to this same LogOff
                                  // URL.
                                  Write(Url.Content("~/Account/LogOff"));

            
            #line default
            #line hidden
WriteLiteral("\';\r\n            }, 1000 * mobileTimeout * 60);\r\n\r\n        }\r\n\r\n        function mobileListViewPressToLoadMore() {\r\n            var PasswordListID = \'");

            
            #line 75 "..\..\Views\Passwords\Search.vbhtml"
                              // JavaScriptStringEncode escapes quotes and backslashes, so the
                              // query value cannot break out of the single-quoted JavaScript
                              // literal it is placed in.
                              Write(HttpUtility.JavaScriptStringEncode(Request.QueryString["id"]));

            
            #line default
            #line hidden
WriteLiteral("\';\r\n            var dataSource = new kendo.data.DataSource({\r\n                type: " +
"\"json\",\r\n                transport: {\r\n                    read: {\r\n                   " +
"     url: \"");

            
            #line 80 "..\..\Views\Passwords\Search.vbhtml"
                      // With serverFiltering on, each change to the list's filter box issues a
                      // POST here. parameterMap sends the serialised options only when a filter
                      // exists; otherwise it returns null and the request carries no body.
                      // serverPaging is off, so the server's full result set is handled client
                      // side.
                      Write(Url.Content("~/passwords/searchpasswords"));

            
            #line default
            #line hidden
WriteLiteral("\",\r\n                        type: \"POST\",\r\n                        dataType: " +
"\"json\",\r\n                        contentType: \"application/json; charset=utf-8\"\r\n  " +
"                  },\r\n                    parameterMap: function (options, operation" +
") {\r\n                        //When clicking on the X in the filter textbox, it appen" +
"ds \"filter\":null to the parameters, which breaks the parameters in our controller.\r\n   " +
"                     //Instead, we will test if filter is null or not here, and e" +
"xclude it from the parameters being returned\r\n\r\n                        if (operation " +
"== \"read\") {\r\n                            setLogoutTimer();\r\n                        }" +
"\r\n\r\n                        if (options.filter != null) {\r\n                            " +
"return JSON.stringify(options);\r\n                        }\r\n                        el" +
"se {\r\n                            return null;\r\n                        }\r\n            " +
"        }\r\n                },\r\n                serverPaging: false,\r\n                s" +
"erverFiltering: true,\r\n                change: function (e) {\r\n                    //We" +
"\'re using the dataSource\'s change event to either hide or show the Max Records foote" +
"r\r\n                    var maxRecords = \'");

            
            #line 111 "..\..\Views\Passwords\Search.vbhtml"
                                 // The session value is compared as an integer against
                                 // dataSource.total(). With 50 and 50 results, the footer shows
                                 // the maximum message; with 0 results it shows the waiting
                                 // message; otherwise it is hidden. If the value is empty,
                                 // parseInt yields NaN and the first comparison is false.
                                 Write(Session["MobileMaxRecords"]);

            
            #line default
            #line hidden
// The click handler reads PasswordListID and PasswordID from the tapped row's data item, so the
// search response must include both fields.
WriteLiteral("\';\r\n                    if (parseInt(maxRecords) == parseInt(dataSource.total(" +
"))) {\r\n                        $(\"#footer" +
"\").text(\'Displaying a maximum of \' + maxRecords + \' records.\');\r\n                 " +
"       $(\"#footer\").show();\r\n                    }\r\n                    else {\r\n     " +
"                   if (parseInt(dataSource.total()) == 0) {\r\n                        " +
"    $(\"#footer\").text(\'Waiting for search results.\');\r\n                            $" +
"(\"#footer\").show();\r\n                        }\r\n                        else\r\n       " +
"                     $(\"#footer\").hide();\r\n                    }\r\n                }\r\n    " +
"        });\r\n\r\n            $(\"#load-more\").kendoMobileListView({\r\n                data" +
"Source: dataSource,\r\n                template: $(\"#load-more-template\").text(),\r\n       " +
"         filterable: {\r\n                    placeholder: \"Search Passwords...\"\r\n      " +
"          },\r\n                click: function (e) {\r\n                    NavPassword(" +
"e.dataItem.PasswordListID, e.dataItem.PasswordID);\r\n                }\r\n            })" +
"\r\n        } //mobileListViewPressToLoadMore\r\n\r\n        function NavPassword(PasswordListID" +
", PasswordID) {\r\n\r\n            var navURL = \'");

            
            #line 139 "..\..\Views\Passwords\Search.vbhtml"
                     // The ids are appended to the resolved base path; for example, list 3 and
                     // password 17 give .../Passwords/ViewPassword?id=3&PasswordID=17.
                     Write(Url.Content("~/Passwords/"));

            
            #line default
            #line hidden
WriteLiteral("\' + \'ViewPassword?id=\' + PasswordListID + \'&PasswordID=\' + PasswordID;\r\n     " +
"       document.location.href = navURL;\r\n        }\r\n\r\n        function logOff() {\r\n  " +
"          document.location.href = \'");

            
            #line 144 "..\..\Views\Passwords\Search.vbhtml"
                                Write(Url.Content("~/Account/LogOff"));

            
            #line default
            #line hidden
// The Application is created at the end of body so the view div and the template already exist
// when Kendo initialises the view and calls its data-init function.
WriteLiteral("\';\r\n        }\r\n\r\n    </script>\r\n\r\n    <style scoped>\r\n        .passwordList h2" +
" {\r\n            font-size: 1.1em;\r\n            line-height: 1.2em;\r\n           " +
" margin: 0;\r\n            padding: 0;\r\n            height: 1.2em;\r\n            ove" +
"rflow: auto;\r\n        }\r\n\r\n        .passwordList p {\r\n            font-size: 1em;\r\n  " +
"          margin: 0;\r\n            padding: .3em .7em 0;\r\n        }\r\n\r\n        .pullIm" +
"age {\r\n            width: 1em;\r\n            height: 1em;\r\n            float: left;\r" +
"\n            margin-right: .5em;\r\n            margin-top: .2em;\r\n        }\r\n\r\n      " +
"  .navTag:active {\r\n            background: #0080af !important;\r\n        }\r\n\r\n     " +
"   .km-flat .km-loader,\r\n        .km-flat .km-rowinsert,\r\n        .km-flat .km-stat" +
"e-active,\r\n        .km-flat .km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r" +
"\n        .km-flat .km-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n  " +
"      .km-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:hove" +
"r,\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-scroller-r" +
"efresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n        .km-flat .km-" +
"popup .k-state-focused,\r\n        .km-flat .km-popup .k-state-selected,\r\n        .km-fla" +
"t .km-actionsheet > li > a:active,\r\n        .km-flat .km-actionsheet > li > a:hover,\r" +
"\n        .km-flat li.km-state-active .km-listview-link,\r\n        .km-flat li.km-state" +
"-active .km-listview-label,\r\n        .km-flat .km-listview-label input[type=radio]:ch" +
"ecked,\r\n        .km-flat .km-listview-label input[type=checkbox]:checked {\r\n           " +
" background: #0080af;\r\n        }\r\n\r\n        .km -flat.km - filter - wrap > input : fo" +
"cus() {\r\n            border-color: #0080af;\r\n        }\r\n    </style>\r\n    <script>\r\n   " +
"     new kendo.mobile.Application($(document.body), {\r\n            skin: \"flat\",\r\n    " +
"        hideAddressBar: true\r\n        });\r\n    </script>\r\n</body>\r\n</html>\r\n");

        }
    }
}
