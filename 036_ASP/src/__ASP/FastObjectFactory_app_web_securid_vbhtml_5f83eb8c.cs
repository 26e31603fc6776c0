/*
 * Exposes one static method returning a new SecurID page; the constructor is private.
 */
namespace __ASP
{
	class FastObjectFactory_app_web_securid_vbhtml_5f83eb8c
	{
		private FastObjectFactory_app_web_securid_vbhtml_5f83eb8c()
		{
		}
		
		public static object Create_ASP__Page_Views_Account_SecurID_vbhtml()
		{
			return new ASP._Page_Views_Account_SecurID_vbhtml();
		}
	}
}
