/*
 * Renders the mobile password list page as one complete HTML document. The document has a head
 * that links the Kendo mobile stylesheet and the jQuery and Kendo scripts, a single Kendo view
 * with header buttons, a footer and an empty list, a client-side row template, and inline script.
 * Server-side values are written into that markup and script at render time: the display title,
 * the session's maximum-record count, the logout timeout, the "id" query value and
 * application-relative URLs. In the browser, the view's init handler builds a data source that
 * POSTs filter text to the query endpoint and binds it to the list. Tapping a row navigates to
 * that password's page, and every read restarts an inactivity timer that redirects to log off.
 */
namespace ASP
{
    using System;
    using System.IO;
    using System.Runtime.CompilerServices;
    using System.Linq;
    using System.Web;
    using System.Web.Helpers;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.WebPages;
    using System.Web.WebPages.Instrumentation;
    using System.Web.Mvc;
    using PasswordstateMobile;

    /// <summary>
    /// Execute writes the whole response as one stream of literal fragments with Write calls
    /// between them. Each fragment must stay in order with its neighbours, because tags and script
    /// strings are split across calls and reordering them breaks both the HTML and the script.
    /// </summary>
    public class _Page_Views_Passwords_Index_vbhtml : WebViewPage
    {
        public _Page_Views_Passwords_Index_vbhtml()
        {
        }

        public override void Execute()
        {
            // A null layout makes this page emit the full document itself, including DOCTYPE and
            // the html element, instead of being wrapped in a shared layout.
            base.Layout = null;
            base.WriteLiteral("\r\n\r\n<!DOCTYPE html>\r\n<html>\r\n<head");
            base.WriteLiteral(" runat=\"server\"");
            base.WriteLiteral(">\r\n    <title>Passwordstate</title>\r\n    <link");
            // WriteAttribute writes the prefix, the resolved value and the closing quote as one
            // attribute. Href resolves the ~ path against the application root, so the link still
            // works when the application is not mounted at the site root.
            WebPageBase linkPage = this;
            string attrName = "href";
            PositionTagged<string> prefix = Tuple.Create<string, int>(" href=\"", 0x84);
            PositionTagged<string> suffix = Tuple.Create<string, int>("\"", 0xc0);
            AttributeValue[] attrVals = new AttributeValue[] { Tuple.Create<Tuple<string, int>, Tuple<object, int>, bool>(Tuple.Create<string, int>("", 0x8b), Tuple.Create<object, int>(this.Href("~/Content/Kendo/2013.2.1021/kendo.mobile.flat.min.css"), 0x8b), false) };
            linkPage.WriteAttribute(attrName, prefix, suffix, attrVals);
            base.WriteLiteral(" rel=\"stylesheet\"");
            base.WriteLiteral(" />\r\n    <script");
            // The jQuery script tag is written before the Kendo script because the Kendo mobile
            // script depends on jQuery already being loaded.
            WebPageBase jqueryPage = this;
            string jqueryAttrName = "src";
            PositionTagged<string> jqueryPrefix = Tuple.Create<string, int>(" src=\"", 0xe2);
            PositionTagged<string> jquerySuffix = Tuple.Create<string, int>("\"", 0x111);
            AttributeValue[] jqueryAttrVals = new AttributeValue[] { Tuple.Create<Tuple<string, int>, Tuple<object, int>, bool>(Tuple.Create<string, int>("", 0xe8), Tuple.Create<object, int>(this.Href("~/Scripts/Kendo/2013.2.1021/jquery.min.js"), 0xe8), false) };
            jqueryPage.WriteAttribute(jqueryAttrName, jqueryPrefix, jquerySuffix, jqueryAttrVals);
            base.WriteLiteral("></script>\r\n    <script");
            WebPageBase kendoPage = this;
            string kendoAttrName = "src";
            PositionTagged<string> kendoPrefix = Tuple.Create<string, int>(" src=\"", 0x129);
            PositionTagged<string> kendoSuffix = Tuple.Create<string, int>("\"", 0x15e);
            AttributeValue[] kendoAttrVals = new AttributeValue[] { Tuple.Create<Tuple<string, int>, Tuple<object, int>, bool>(Tuple.Create<string, int>("", 0x12f), Tuple.Create<object, int>(this.Href("~/Scripts/Kendo/2013.2.1021/kendo.mobile.min.js"), 0x12f), false) };
            kendoPage.WriteAttribute(kendoAttrName, kendoPrefix, kendoSuffix, kendoAttrVals);
            base.WriteLiteral("></script>\r\n</head>\r\n<body>\r\n\r\n    <div");
            base.WriteLiteral(" data-role=\"view\"");
            // data-init names the script function defined further down; Kendo calls it when the
            // view is first initialized, and that is where the list and its data source are built.
            base.WriteLiteral(" data-init=\"mobileListViewPressToLoadMore\"");
            base.WriteLiteral(" data-title=\"");
            // Write HTML-encodes the title before it lands inside the quoted attribute.
            base.Write(SystemSettings.MobileTitle);
            base.WriteLiteral("\"");
            base.WriteLiteral(">\r\n        <header");
            base.WriteLiteral(" data-role=\"header\"");
            base.WriteLiteral(">\r\n            <div");
            base.WriteLiteral(" data-role=\"navbar\"");
            base.WriteLiteral(">\r\n                <a");
            base.WriteLiteral(" data-align=\"left\"");
            base.WriteLiteral(" data-role=\"button\"");
            base.WriteLiteral(" class=\"nav-button\"");
            // The Back and Exit buttons call the navBack and logOff script functions defined later
            // in the page.
            base.WriteLiteral(" data-click=\"navBack\"");
            base.WriteLiteral(">Back</a>\r\n                <span");
            base.WriteLiteral(" data-role=\"view-title\"");
            base.WriteLiteral("></span>\r\n                <a");
            base.WriteLiteral(" data-align=\"right\"");
            base.WriteLiteral(" data-role=\"button\"");
            base.WriteLiteral(" class=\"nav-button\"");
            base.WriteLiteral(" data-click=\"logOff\"");
            base.WriteLiteral(">Exit</a>\r\n            </div>\r\n\r\n        </header>\r\n\r\n        <footer");
            base.WriteLiteral(" data-role=\"footer\"");
            base.WriteLiteral(">\r\n            <div");
            base.WriteLiteral(" id=\"footer\"");
            // The footer starts hidden; the data source's change handler later replaces its text
            // and shows or hides it once results arrive.
            base.WriteLiteral(" style=\"text-align: center; background-color: #f4f4f4; border-top: solid; border-top-color: #cfcfcf; border-width: 1px; display: none;\"");
            base.WriteLiteral(">\r\n                Displaying a maximum of ");
            // If the session has no MobileMaxRecords entry, the value is null and Write outputs
            // nothing for it.
            base.Write(RuntimeHelpers.GetObjectValue(base.Session["MobileMaxRecords"]));
            base.WriteLiteral(" records.\r\n            </div>\r\n        </footer>\r\n\r\n        <ul");
            // This empty list is turned into a Kendo mobile ListView by the init function, with
            // each row rendered from the template below.
            base.WriteLiteral(" id=\"load-more\"");
            base.WriteLiteral("></ul>\r\n    </div>\r\n\r\n    <script");
            base.WriteLiteral(" type=\"text/x-kendo-tmpl\"");
            base.WriteLiteral(" id=\"load-more-template\"");
            // The #...# blocks are Kendo template syntax that runs in the browser. #= inserts raw
            // and #: inserts HTML-encoded, so Title, Description, PasswordList and ImageFileName
            // are all encoded.
            base.WriteLiteral(">\r\n        <a id=\"navTag\">\r\n            <div class=\"passwordList\">\r\n                #if(ImageFileName == ''){#\r\n                <img src=\"");
            // Url.Content resolves the default bullet image, which the template uses when a row's
            // ImageFileName is empty.
            base.Write(this.Url.Content("~/images/bullet_key.png"));
            base.WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}else{#\r\n                <img src=\"");
            base.Write(this.Url.Content("~/images/lookupimages/#:ImageFileName#"));
            base.WriteLiteral("\" alt=\"#:PasswordList#\" class=\"pullImage\" />\r\n                #}#  \r\n                <h2>#:Title#</h2>\r\n                <p>\r\n                    #if(Description != ''){#\r\n                    #:Description#\r\n                    #}#\r\n                </p>\r\n            </div>\r\n        </a>\r\n    </script>\r\n\r\n    <script>\r\n\r\n    var logoutTimer; //Used so we can clear/reset the time if needed\r\n\r\n    //This function is being called from the read operation in the kendo datasource, and it's required to reset the timer if a user is searching through different Password Lists,\r\n    //otherwise it could timeout why the user is active on the screen\r\n    function setLogoutTimer() {\r\n\r\n        clearTimeout(logoutTimer);\r\n\r\n        var mobileTimeout = '");
            // MobileTimeout is written into a quoted script string, and the script multiplies it
            // by 60 and by 1000. For example, a setting of 15 gives 15 × 60 × 1000 = 900000 ms
            // before the browser is redirected to log off.
            base.Write(SystemSettings.MobileTimeout);
            base.WriteLiteral("';\r\n\r\n        logoutTimer = window.setTimeout(function () {\r\n            window.location.href = '");
            // The timer's redirect target is the log-off action, the same URL the Exit button
            // uses.
            base.Write(this.Url.Content("~/Account/LogOff"));
            base.WriteLiteral("';\r\n        }, 1000 * mobileTimeout * 60);\r\n\r\n    }\r\n\r\n    function mobileListViewPressToLoadMore() {\r\n        var PasswordListID = '");
            // The id query value is JavaScript-string-encoded and wrapped in HtmlString, so Write
            // emits it without a second HTML encoding. A missing id yields an empty string.
            base.Write(new HtmlString(HttpUtility.JavaScriptStringEncode(base.Request.QueryString["id"])));
            base.WriteLiteral("';\r\n        var dataSource = new kendo.data.DataSource({\r\n            type: \"json\",\r\n            transport: {\r\n                read: {\r\n                    url: \"");
            // Reads POST to this URL. The parameterMap that follows sends the Kendo options as a
            // JSON body only when a filter is present and otherwise sends none. Every read also
            // restarts the logout timer, so a user who keeps searching is not logged off.
            base.Write(this.Url.Content("~/passwords/querypasswords"));
            base.WriteLiteral("\",\r\n                    type: \"POST\",\r\n                    dataType: \"json\",\r\n                    contentType: \"application/json; charset=utf-8\"\r\n                },\r\n                parameterMap: function (options, operation) {\r\n                    //When clicking on the X in the filter textbox, it appends \"filter\":null to the parameters, which breaks the parameters in our controller.\r\n                    //Instead, we will test if filter is null or not here, and exclude it from the parameters being returned\r\n\r\n                    if (operation == \"read\") {\r\n                        setLogoutTimer();\r\n                    }\r\n\r\n                    if (options.filter != null) {\r\n                        return JSON.stringify(options);\r\n                    }\r\n                    else {\r\n                        return null;\r\n                    }\r\n                }\r\n            },\r\n            serverPaging: false,\r\n            serverFiltering: true,\r\n            change: function (e) {\r\n                //We're using the dataSource's change event to either hide or show the Max Records footer\r\n                var maxRecords = '");
            // The change handler compares this value with the number of rows returned. Equal
            // counts, such as 50 of 50, mean the result was capped and show the maximum message;
            // zero rows show "No records found."; any other count hides the footer. If the value
            // is missing, parseInt gives NaN, which never matches, so only the zero or hide
            // branches can apply.
            base.Write(RuntimeHelpers.GetObjectValue(base.Session["MobileMaxRecords"]));
            base.WriteLiteral("';\r\n                if (parseInt(maxRecords) == parseInt(dataSource.total())) {\r\n                    $(\"#footer\").text('Displaying a maximum of ' + maxRecords + ' records.');\r\n                    $(\"#footer\").show();\r\n                }\r\n                else {\r\n                    if (parseInt(dataSource.total()) == 0) {\r\n                        $(\"#footer\").text('No records found.');\r\n                        $(\"#footer\").show();\r\n                    }\r\n                    else\r\n                        $(\"#footer\").hide();\r\n\r\n                }\r\n            }\r\n        });\r\n\r\n        $(\"#load-more\").kendoMobileListView({\r\n            dataSource: dataSource,\r\n            template: $(\"#load-more-template\").text(),\r\n            filterable: {\r\n                placeholder: \"Search Passwords...\"\r\n            },\r\n            click: function (e) {\r\n                NavPassword(e.dataItem.PasswordListID, e.dataItem.PasswordID);\r\n            }\r\n        })\r\n    } //mobileListViewPressToLoadMore\r\n\r\n    function logOff() {\r\n        document.location.href = '");
            // The Exit button sends the browser to the log-off action.
            base.Write(this.Url.Content("~/Account/LogOff"));
            base.WriteLiteral("';\r\n    }\r\n\r\n    function navBack() {\r\n        var homePage = '");
            // A MobileHomePage value of "L" sends Back to the application root. Any other value,
            // including a missing one, sends it to the search page.
            base.Write(RuntimeHelpers.GetObjectValue(base.Session["MobileHomePage"]));
            base.WriteLiteral("';\r\n        if (homePage == 'L') {\r\n            document.location.href = '");
            base.Write(this.Url.Content("~"));
            base.WriteLiteral("';\r\n        }\r\n        else\r\n            document.location.href = '");
            base.Write(this.Url.Content("~/Passwords/Search"));
            base.WriteLiteral("';\r\n    }\r\n\r\n    function NavPassword(PasswordListID, PasswordID) {\r\n\r\n        var navURL = '");
            // NavPassword builds the ViewPassword URL by appending the tapped row's PasswordListID
            // and PasswordID as query values to this resolved base path.
            base.Write(this.Url.Content("~/Passwords/"));
            // The final script starts the Kendo mobile application on the body with the flat skin,
            // which turns the data-role markup into a working view. It must run after the view
            // markup and the init function are in place. The scoped style block recolours the flat
            // skin's active and selected states.
            base.WriteLiteral("' + 'ViewPassword?id=' + PasswordListID + '&PasswordID=' + PasswordID;\r\n        document.location.href = navURL;\r\n    }\r\n\r\n\r\n</script>\r\n\r\n    <style scoped>\r\n        .passwordList h2 {\r\n            font-size: 1.1em;\r\n            line-height: 1.2em;\r\n            margin: 0;\r\n            padding: 0;\r\n            height: 1.2em;\r\n            overflow: auto;\r\n        }\r\n\r\n        .passwordList p {\r\n            font-size: 1em;\r\n            margin: 0;\r\n            padding: .3em .7em 0;\r\n        }\r\n\r\n        .pullImage {\r\n            width: 1em;\r\n            height: 1em;\r\n            float: left;\r\n            margin-right: .5em;\r\n            margin-top: .2em;\r\n        }\r\n\r\n        .navTag:active {\r\n            background: #0080af !important;\r\n        }\r\n\r\n        .km-flat .km-loader,\r\n        .km-flat .km-rowinsert,\r\n        .km-flat .km-state-active,\r\n        .km-flat .km-scroller-pull,\r\n        .km-flat .k-slider-selection,\r\n        .km-flat .km-touch-scrollbar,\r\n        .km-flat .km-pages .km-current-page,\r\n        .km-flat .k-slider .k-draghandle,\r\n        .km-flat .k-slider .k-draghandle:hover,\r\n        .km-flat .km-tabstrip .km-state-active,\r\n        .km-flat .km-scroller-refresh.km-load-more,\r\n        .km-flat .km-popup .k-state-hover,\r\n        .km-flat .km-popup .k-state-focused,\r\n        .km-flat .km-popup .k-state-selected,\r\n        .km-flat .km-actionsheet > li > a:active,\r\n        .km-flat .km-actionsheet > li > a:hover,\r\n        .km-flat li.km-state-active .km-listview-link,\r\n        .km-flat li.km-state-active .km-listview-label,\r\n        .km-flat .km-listview-label input[type=radio]:checked,\r\n        .km-flat .km-listview-label input[type=checkbox]:checked {\r\n            background: #0080af;\r\n        }\r\n\r\n        .km -flat.km - filter - wrap > input : focus() {\r\n            border-color: #0080af;\r\n        }\r\n    </style>\r\n    <script>\r\n        new kendo.mobile.Application($(document.body), {\r\n            skin: \"flat\",\r\n            hideAddressBar: true\r\n        });\r\n    </script>\r\n</body>\r\n</html>\r\n\r\n");
        }

        /// <summary>
        /// Returns the running application object typed as global_asax; the cast throws if the
        /// context's application instance is of another type.
        /// </summary>
        protected global_asax ApplicationInstance
        {
            get
            {
                return (global_asax) base.Context.ApplicationInstance;
            }
        }
    }
}
