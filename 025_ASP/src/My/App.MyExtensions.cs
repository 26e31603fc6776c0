/*
 * Gives static access to a server computer object, the web user, the application log and the
 * current request and response. Computer, User and Log each come from a ThreadSafeObjectProvider,
 * which creates its object on first use and keeps one value per calling context. Request and
 * Response read HttpContext.Current on every call and yield null when no request is in progress.
 */
namespace My
{
	// NOTE: This file is auto-generated; do not modify it directly.

	[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
	[global::Microsoft.VisualBasic.HideModuleName]
	internal static class MyProject
	{
		[global::System.ComponentModel.Design.HelpKeyword("My.Computer")]
		internal static global::My.MyComputer Computer
		{
			[global::System.Diagnostics.DebuggerHidden]
			get
			{
				// Forwards to the provider, so the first access in a context constructs the
				// MyComputer and later accesses in that context return the same one.
				return global::My.MyProject.m_ComputerObjectProvider.GetInstance;
			}
		}

		[global::System.ComponentModel.Design.HelpKeyword("My.User")]
		internal static global::Microsoft.VisualBasic.ApplicationServices.WebUser User
		{
			[global::System.Diagnostics.DebuggerHidden]
			get
			{
				return m_UserObjectProvider.GetInstance;
			}
		}

		[global::System.ComponentModel.Design.HelpKeyword("My.Request")]
		internal static global::System.Web.HttpRequest Request
		{
			[global::System.Diagnostics.DebuggerHidden]
			get
			{
				global::System.Web.HttpContext instance = global::System.Web.HttpContext.Current;
				// HttpContext.Current is null on threads not serving a request, such as background
				// work, so callers get null here instead of a NullReferenceException.
				if (instance == null)
				{
					return null;
				}
				else
				{
					return instance.Request;
				}
			}
		}

		[global::System.ComponentModel.Design.HelpKeyword("My.Response")]
		internal static global::System.Web.HttpResponse Response
		{
			[global::System.Diagnostics.DebuggerHidden]
			get
			{
				global::System.Web.HttpContext instance = global::System.Web.HttpContext.Current;
				// Same null guard as Request, returning the current response only while a request
				// context exists.
				if (instance == null)
				{
					return null;
				}
				else
				{
					return instance.Response;
				}
			}
		}

		[global::System.ComponentModel.Design.HelpKeyword("My.Application.Log")]
		internal static global::Microsoft.VisualBasic.Logging.AspLog Log
		{
			[global::System.Diagnostics.DebuggerHidden]
			get
			{
				return m_LogObjectProvider.GetInstance;
			}
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never), global::System.Runtime.InteropServices.ComVisible(false)]
		internal sealed class ThreadSafeObjectProvider<T> where T : new()
		{
			internal T GetInstance
			{
				[global::System.Diagnostics.DebuggerHidden]
				get
				{
					// Creates the T only when the slot for the current context is empty; T must
					// have a public parameterless constructor, which the new() constraint
					// enforces.
					if (m_Context.Value == null)
					{
						m_Context.Value = new T();
					}
					return m_Context.Value;
				}
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			[global::System.Diagnostics.DebuggerHidden]
			public ThreadSafeObjectProvider()
			{
				m_Context = new global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T>();
			}

			/// <summary>
			/// ContextValue keeps a separate value for each context, so instances are not shared
			/// across concurrent requests.
			/// </summary>
			private readonly global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T> m_Context;
		}

		/// <summary>
		/// Each provider is built once when MyProject is first used, and the objects it hands out
		/// are then created lazily per context.
		/// </summary>
		private static readonly ThreadSafeObjectProvider<global::My.MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<global::My.MyComputer>();

		private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.WebUser> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.WebUser>();

		private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.Logging.AspLog> m_LogObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.Logging.AspLog>();
	}

	/// <summary>
	/// Adds nothing to ServerComputer, but its public parameterless constructor is what lets it
	/// satisfy the new() constraint of ThreadSafeObjectProvider.
	/// </summary>
	[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0"), global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
	internal class MyComputer : global::Microsoft.VisualBasic.Devices.ServerComputer
	{
		[global::System.Diagnostics.DebuggerHidden(), global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public MyComputer()
			: base()
		{
		}
	}
}
