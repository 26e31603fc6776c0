/*
 * Supplies the My.Computer, My.User, My.Request, My.Response and My.Application.Log shortcuts for
 * a web application. Computer, User and Log each come from a static ThreadSafeObjectProvider,
 * which creates its object lazily on first access and keeps it in ContextValue storage. Callers in
 * the same context reuse that one object rather than every thread sharing a single instance.
 * Request and Response read HttpContext.Current on each access and keep no state.
 */
namespace My
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.ApplicationServices;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic.Devices;
    using Microsoft.VisualBasic.Logging;
    using Microsoft.VisualBasic.MyServices.Internal;
    using System;
    using System.CodeDom.Compiler;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using System.Diagnostics;
    using System.Runtime.InteropServices;
    using System.Web;

    /// <summary>
    /// The computer object adds nothing to ServerComputer; the hidden-editor attributes keep it out
    /// of IntelliSense listings.
    /// </summary>
    [EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("MyTemplate", "11.0.0.0")]
    internal class MyComputer : ServerComputer
    {
        [EditorBrowsable(EditorBrowsableState.Never), DebuggerHidden]
        public MyComputer()
        {
        }
    }

    [StandardModule, HideModuleName, GeneratedCode("MyTemplate", "11.0.0.0")]
    internal sealed class MyProject
    {
        /// <summary>
        /// Each provider field is static and shared by every thread, but the object it hands out
        /// lives in per-context storage, so one context does not receive another's instance.
        /// </summary>
        private static readonly MyProject.ThreadSafeObjectProvider<My.MyComputer> m_ComputerObjectProvider = new MyProject.ThreadSafeObjectProvider<My.MyComputer>();
        private static readonly MyProject.ThreadSafeObjectProvider<WebUser> m_UserObjectProvider = new MyProject.ThreadSafeObjectProvider<WebUser>();
        private static readonly MyProject.ThreadSafeObjectProvider<AspLog> m_LogObjectProvider = new MyProject.ThreadSafeObjectProvider<AspLog>();

        [HelpKeyword("My.Computer")]
        internal static My.MyComputer Computer
        {
            [DebuggerHidden]
            get
            {
                return m_ComputerObjectProvider.GetInstance;
            }
        }

        [HelpKeyword("My.User")]
        internal static WebUser User
        {
            [DebuggerHidden]
            get
            {
                return m_UserObjectProvider.GetInstance;
            }
        }

        [HelpKeyword("My.Request")]
        internal static HttpRequest Request
        {
            [DebuggerHidden]
            get
            {
                // Outside a request there is no current HttpContext, so the getter returns null
                // instead of throwing.
                HttpContext current = HttpContext.Current;
                if (current != null)
                {
                    return current.Request;
                }
                return null;
            }
        }

        [HelpKeyword("My.Response")]
        internal static HttpResponse Response
        {
            [DebuggerHidden]
            get
            {
                // Response follows the same rule as Request: with no current context it returns
                // null.
                HttpContext current = HttpContext.Current;
                if (current != null)
                {
                    return current.Response;
                }
                return null;
            }
        }

        [HelpKeyword("My.Application.Log")]
        internal static AspLog Log
        {
            [DebuggerHidden]
            get
            {
                return m_LogObjectProvider.GetInstance;
            }
        }

        [ComVisible(false), EditorBrowsable(EditorBrowsableState.Never)]
        internal sealed class ThreadSafeObjectProvider<T> where T: new()
        {
            private readonly ContextValue<T> m_Context = new ContextValue<T>();

            [EditorBrowsable(EditorBrowsableState.Never), DebuggerHidden]
            public ThreadSafeObjectProvider()
            {
            }

            /// <summary>
            /// GetInstance reads the context slot and, when that slot is empty, creates a T and
            /// stores it there. The first access in a context pays for construction, and later
            /// accesses in that context return the stored object.
            /// </summary>
            internal T GetInstance
            {
                [DebuggerHidden]
                get
                {
                    object objA = this.m_Context.Value;
                    if (objA == null)
                    {
                        // The new() constraint guarantees that T has a public parameterless
                        // constructor, which is what Activator.CreateInstance calls here.
                        objA = (T) Activator.CreateInstance(typeof(T));
                        this.m_Context.Value = (T) objA;
                    }
                    return (T) objA;
                }
            }
        }
    }
}
