/*
 * Holds a static factory whose one method returns a new instance of the hosts import page typed as
 * object; the private constructor keeps the holder itself from being instantiated.
 */
namespace __ASP {
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    
    
    internal class FastObjectFactory_app_web_import_aspx_3bf47617 {
        
        private FastObjectFactory_app_web_import_aspx_3bf47617() {
        }
        
        public static object Create_ASP_passwords_hosts_import_aspx() {
            object @__o = new ASP.passwords_hosts_import_aspx();
            return @__o;
        }
    }
}
