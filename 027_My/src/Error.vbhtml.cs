/*
 * Supplies shared helper objects and renders a fixed error page. MyProject's static properties
 * return a computer object, a web user and a log object, each built on first use by a
 * ThreadSafeObjectProvider that keeps it in a ContextValue slot. Request and Response instead read
 * the current HttpContext on every call. The page class writes its error markup in Execute after
 * setting the ViewBag Title, and the factory class creates that page through a static method with
 * no arguments.
 */
namespace My {
    
    
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.ServerComputer {
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyComputer() {
        }
    }
    
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal sealed class MyProject {
        
        /// <summary>
        /// Each provider is created once when MyProject's statics initialise, but the object it
        /// hands out is only built on the first GetInstance read.
        /// </summary>
        private static readonly MyProject.ThreadSafeObjectProvider<My.MyComputer> m_ComputerObjectProvider = new MyProject.ThreadSafeObjectProvider<MyComputer>();
        
        private static readonly MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.WebUser> m_UserObjectProvider = new MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.WebUser>();
        
        private static readonly MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.Logging.AspLog> m_LogObjectProvider = new MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.Logging.AspLog>();
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Computer")]
        internal static My.MyComputer Computer {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                return MyProject.m_ComputerObjectProvider.GetInstance;
            }
        }
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.User")]
        internal static global::Microsoft.VisualBasic.ApplicationServices.WebUser User {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                return MyProject.m_UserObjectProvider.GetInstance;
            }
        }
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Request")]
        internal static global::System.Web.HttpRequest Request {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                // HttpContext.Current is null when no request is in progress, for example on a
                // background thread, so this returns null instead of throwing and callers must
                // check for it.
                global::System.Web.HttpContext current = global::System.Web.HttpContext.Current;
                if ((current != null)) {
                    return current.Request;
                }
                else {
                    return null;
                }
            }
        }
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Response")]
        internal static global::System.Web.HttpResponse Response {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                // The same null rule as Request applies: without a current HttpContext the result
                // is null.
                global::System.Web.HttpContext current = global::System.Web.HttpContext.Current;
                if ((current != null)) {
                    return current.Response;
                }
                else {
                    return null;
                }
            }
        }
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Application.Log")]
        internal static global::Microsoft.VisualBasic.Logging.AspLog Log {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                return MyProject.m_LogObjectProvider.GetInstance;
            }
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new() {
            
            private readonly global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T> m_Context;
            
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public ThreadSafeObjectProvider() {
                // The ContextValue is made once per provider; only the value stored in it changes
                // afterwards.
                this.m_Context = new global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T>();
            }
            
            internal T GetInstance {
                [global::System.Diagnostics.DebuggerHiddenAttribute()]
                get {
                    // A read that finds no stored value creates a T and stores it, so later reads
                    // that use the same ContextValue slot return that same object rather than a
                    // new one.
                    T Instance = this.m_Context.Value;
                    if (((object)(Instance) == null)) {
                        Instance = new T();
                        this.m_Context.Value = Instance;
                    }
                    return Instance;
                }
            }
        }
    }
}

namespace ASP {
    
    
    /// <summary>
    /// Renders the shared error view; its model type is HandleErrorInfo, but Execute writes only
    /// fixed text.
    /// </summary>
    public class _Page_Views_Shared_Error_vbhtml : System.Web.Mvc.WebViewPage<System.Web.Mvc.HandleErrorInfo> {
        
        #line hidden

        
        public _Page_Views_Shared_Error_vbhtml() {
        }
        
        protected global::ASP.global_asax ApplicationInstance {
            get {
                // The cast throws InvalidCastException if the running application object is not a
                // global_asax.
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        public override void Execute() {
            this.WriteLiteral("\r\n");

            #line 2 "..\..\Views\Shared\Error.vbhtml"
             
            // ViewBag is dynamic, so Title is assigned through the Visual Basic late binder with
            // "Error" as its single argument. Because this runs before any markup is written, the
            // value is already present for anything that reads ViewBag.Title after Execute.
            global::Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateSetComplex((object)ViewBag, null, "Title", new object[] {
                "Error"}, null, null, false, true);
            
            #line default
            #line hidden
            
            #line 5 "..\..\Views\Shared\Error.vbhtml"
            // The heading markup is written in several literal pieces that join into one h1 and
            // one h2. They contain no exception or request data, so every request gets identical
            // output.
            this.WriteLiteral("\r\n\r\n<h1");

            #line default
            #line hidden
            
            #line 5 "..\..\Views\Shared\Error.vbhtml"
            this.WriteLiteral(" class=\"text-danger\"");

            #line default
            #line hidden
            
            #line 5 "..\..\Views\Shared\Error.vbhtml"
            this.WriteLiteral(">Error.</h1>\r\n<h2");

            #line default
            #line hidden
            
            #line 7 "..\..\Views\Shared\Error.vbhtml"
            this.WriteLiteral(" class=\"text-danger\"");

            #line default
            #line hidden
            
            #line 7 "..\..\Views\Shared\Error.vbhtml"
            this.WriteLiteral(">An error occurred while processing your request.</h2>\r\n");

            #line default
            #line hidden
        }
    }
}

namespace __ASP {
    internal class FastObjectFactory_app_web_error_vbhtml_639c3968 {
        
        /// <summary>
        /// The private constructor stops instances being made, so only the static factory method is
        /// usable.
        /// </summary>
        private FastObjectFactory_app_web_error_vbhtml_639c3968() {
        }
        
        /// <summary>
        /// Each call returns a new page object; nothing is cached between calls.
        /// </summary>
        public static object Create_ASP__Page_Views_Shared_Error_vbhtml() {
            return new global::ASP._Page_Views_Shared_Error_vbhtml();
        }
    }
}
