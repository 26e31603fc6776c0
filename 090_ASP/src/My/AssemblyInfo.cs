namespace My
{
    [System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : Microsoft.VisualBasic.Devices.ServerComputer
    {
        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        [System.Diagnostics.DebuggerHidden]
        public MyComputer()
            : base()
        {
        }
    }

    [System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
    [Microsoft.VisualBasic.HideModuleName]
    internal static class MyProject
    {
        private static readonly ThreadSafeObjectProvider<MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<MyComputer>();

        [System.ComponentModel.Design.HelpKeyword("My.Computer")]
        internal static MyComputer Computer
        {
            [System.Diagnostics.DebuggerHidden]
            get
            {
                MyComputer ret = m_ComputerObjectProvider.GetInstance;
                return ret;
            }
        }

        private static readonly ThreadSafeObjectProvider<Microsoft.VisualBasic.ApplicationServices.WebUser> m_UserObjectProvider = new ThreadSafeObjectProvider<Microsoft.VisualBasic.ApplicationServices.WebUser>();

        [System.ComponentModel.Design.HelpKeyword("My.User")]
        internal static Microsoft.VisualBasic.ApplicationServices.WebUser User
        {
            [System.Diagnostics.DebuggerHidden]
            get
            {
                Microsoft.VisualBasic.ApplicationServices.WebUser ret = m_UserObjectProvider.GetInstance;
                return ret;
            }
        }

        [System.ComponentModel.Design.HelpKeyword("My.Request")]
        internal static System.Web.HttpRequest Request
        {
            [System.Diagnostics.DebuggerHidden]
            get
            {
                System.Web.HttpContext ret = System.Web.HttpContext.Current;
                if (ret == null)
                {
                    return null;
                }
                else
                {
                    return ret.Request;
                }
            }
        }

        [System.ComponentModel.Design.HelpKeyword("My.Response")]
        internal static System.Web.HttpResponse Response
        {
            [System.Diagnostics.DebuggerHidden]
            get
            {
                System.Web.HttpContext ret = System.Web.HttpContext.Current;
                if (ret == null)
                {
                    return null;
                }
                else
                {
                    return ret.Response;
                }
            }
        }

        private static readonly ThreadSafeObjectProvider<Microsoft.VisualBasic.Logging.AspLog> m_LogObjectProvider = new ThreadSafeObjectProvider<Microsoft.VisualBasic.Logging.AspLog>();

        [System.ComponentModel.Design.HelpKeyword("My.Application.Log")]
        internal static Microsoft.VisualBasic.Logging.AspLog Log
        {
            [System.Diagnostics.DebuggerHidden]
            get
            {
                Microsoft.VisualBasic.Logging.AspLog ret = m_LogObjectProvider.GetInstance;
                return ret;
            }
        }

        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        [System.Runtime.InteropServices.ComVisible(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new()
        {
            private readonly Microsoft.VisualBasic.MyServices.Internal.ContextValue<T> m_Context;

            internal T GetInstance
            {
                [System.Diagnostics.DebuggerHidden]
                get
                {
                    T value = m_Context.Value;
                    if (value == null)
                    {
                        value = new T();
                        m_Context.Value = value;
                    }
                    return value;
                }
            }

            [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
            [System.Diagnostics.DebuggerHidden]
            public ThreadSafeObjectProvider()
            {
                m_Context = new Microsoft.VisualBasic.MyServices.Internal.ContextValue<T>();
            }
        }
    }
}
