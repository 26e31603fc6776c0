/*
 * Provides a static factory method that returns a new password list view page by calling its
 * constructor directly.
 */
namespace __ASP
{
    internal class FastObjectFactory_app_web_index_vbhtml_4ba6d678
    {
        private FastObjectFactory_app_web_index_vbhtml_4ba6d678()
        {
        }

        public static object Create_ASP__Page_Views_Passwords_Index_vbhtml()
        {
            return new ASP._Page_Views_Passwords_Index_vbhtml();
        }
    }
}
