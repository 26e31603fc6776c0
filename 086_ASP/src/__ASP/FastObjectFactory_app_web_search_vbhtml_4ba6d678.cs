/*
 * Static factory that constructs the password search page with new; its private constructor blocks
 * instantiating the factory.
 */
namespace __ASP
{
    internal class FastObjectFactory_app_web_search_vbhtml_4ba6d678
    {
        private FastObjectFactory_app_web_search_vbhtml_4ba6d678()
        {
        }
        public static object Create_ASP__Page_Views_Passwords_Search_vbhtml()
        {
            return new ASP._Page_Views_Passwords_Search_vbhtml();
        }
    }
}
