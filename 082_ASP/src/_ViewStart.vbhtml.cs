/*
 * Sets the shared layout for views started through this view-start page, and exposes the current
 * application instance typed as the site's global class.
 */
#pragma warning disable 1591

namespace ASP
{
    public class _Page_Views__ViewStart_vbhtml : System.Web.Mvc.ViewStartPage
    {
        public _Page_Views__ViewStart_vbhtml()
        {
        }
        protected global::ASP.global_asax ApplicationInstance
        {
            get
            {
                // This cast throws InvalidCastException if the context's application object is not
                // a global_asax.
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        public override void Execute()
        {
            this.Layout = "~/Views/Shared/_Layout.vbhtml";
        }
    }
}
#pragma warning restore 1591
