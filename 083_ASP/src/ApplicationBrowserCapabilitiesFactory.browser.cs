/*
 * Extends the platform's browser capabilities factory to supply per-request browser capabilities.
 * Default processing does no browser matching and registers only one control adapter, mapping the
 * Page type to a page-state compression adapter, so every request gets it whatever the browser.
 * Custom capability configuration adds nothing, and matched-header population defers to the base
 * class.
 */
#pragma warning disable 1591

namespace ASP {
    
    using System;
    using System.Collections;
    using System.Collections.Specialized;
    using System.Web;
    using System.Web.SessionState;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Web.Configuration;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    
    
    /// <summary>
    ///ApplicationBrowserCapabilitiesFactory 的克隆
    ///</summary>
    public class ApplicationBrowserCapabilitiesFactory : System.Web.Configuration.BrowserCapabilitiesFactory {
        
        /// <summary>
        ///ConfigureCustomCapabilities 的生成方法
        ///</summary>
        public override void ConfigureCustomCapabilities(System.Collections.Specialized.NameValueCollection headers, System.Web.HttpBrowserCapabilities browserCaps) {
        }
        
        /// <summary>
        ///DefaultProcessBrowsers 的生成方法
        ///</summary>
        protected override void DefaultProcessBrowsers(bool ignoreApplicationBrowsers, System.Collections.Specialized.NameValueCollection headers, System.Web.HttpBrowserCapabilities browserCaps) {
            // The ignoreApplicationBrowsers flag and the headers do not change the outcome,
            // because every call runs the same adapter registration.
            DefaultrefbrowseridAProcess(headers, browserCaps);
        }

        /// <summary>
        /// Writes into the adapters map of the given capabilities object, replacing any adapter
        /// already set for the Page key, and always returns true.
        /// </summary>
        private bool DefaultrefbrowseridAProcess(System.Collections.Specialized.NameValueCollection headers, System.Web.HttpBrowserCapabilities browserCaps) {
            System.Collections.IDictionary dictionary = browserCaps.Capabilities;
            // Adapters assignment.
            browserCaps.Adapters[@"System.Web.UI.Page, System.Web, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"] = @"Telerik.Web.UI.RadHiddenFieldPageStateCompression";
            return true;
        }
        
        /// <summary>
        ///PopulateMatchedHeaders 的生成方法
        ///</summary>
        protected override void PopulateMatchedHeaders(System.Collections.IDictionary dictionary) {
            // Adds no header names beyond the base class's set.
            base.PopulateMatchedHeaders(dictionary);
        }


    }
}

#pragma warning restore 1591
