// Stand-in browser engine for Mono's WebBrowser control, which Debian ships without one (no Gecko).
// Mono loads this assembly, "mono-webkit", when MONO_BROWSER_ENGINE=webkit and MONO_PATH points at it.
// It downloads a page with WebClient and makes its elements of one tag, with their attributes, the
// Document: only what Windows Forms calls along the IP Locator's lookup. It is C#, the one part of
// the project that is not Visual Basic, because Visual Basic cannot declare IWebBrowser's
// CreateNewWindow event, whose delegate returns a Boolean.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Reflection;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using System.Text.RegularExpressions;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser
	{
		IDocument document;

		public bool Load (IntPtr handle, int width, int height) { return true; }
		public bool Initialized { get { return true; } }
		public IDocument Document { get { return document; } }
		public IWindow Window { get { return null; } }
		public bool Offline { get; set; }

		public INavigation Navigation {
			get {
				return Dom.Make<INavigation> ((name, args) => {
					if (name == "Go" && args [0] is string)
						Go ((string) args [0]);
					return null;
				});
			}
		}

		// A page that can't be had loads as an empty one, as a browser shows its error page.
		void Go (string url)
		{
			var client = new WebClient ();
			client.DownloadStringCompleted += (sender, e) => {
				document = Dom.Document (e.Error == null ? e.Result : "");
				if (LoadFinished != null)
					LoadFinished (this, new LoadFinishedEventArgs (url));
			};
			client.DownloadStringAsync (new Uri (url));
		}

		public void Activate () { }
		public void Deactivate () { }
		public void ExecuteScript (string script) { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Render (byte [] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void Resize (int width, int height) { }
		public void Shutdown () { }

#pragma warning disable 67
		public event LoadFinishedEventHandler LoadFinished;
		public event AlertEventHandler Alert;
		public event ContextMenuEventHandler ContextMenuShown;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event EventHandler Focus;
		public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick,
			MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
		public event LoadCommitedEventHandler LoadCommited;
		public event LoadStartedEventHandler LoadStarted;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event ProgressChangedEventHandler ProgressChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event StatusChangedEventHandler StatusChanged;
#pragma warning restore 67
	}

	// An object of a DOM interface whose calls arrive by member name; those it does not answer
	// get the default of their return type.
	class Dom : RealProxy
	{
		readonly Func<string, object [], object> answer;

		Dom (Type type, Func<string, object [], object> answer) : base (type) { this.answer = answer; }

		public static T Make<T> (Func<string, object [], object> answer)
		{
			return (T) new Dom (typeof (T), answer).GetTransparentProxy ();
		}

		public override IMessage Invoke (IMessage message)
		{
			var call = (IMethodCallMessage) message;
			var type = ((MethodInfo) call.MethodBase).ReturnType;
			var result = answer (call.MethodName, call.Args);
			if (result == null && type.IsValueType && type != typeof (void))
				result = Activator.CreateInstance (type);
			return new ReturnMessage (result, null, 0, call.LogicalCallContext, call);
		}

		public static IDocument Document (string html)
		{
			return Make<IDocument> ((name, args) => name == "GetElementsByTagName" ? Elements (html, (string) args [0]) : null);
		}

		static IElementCollection Elements (string html, string tag)
		{
			var elements = Regex.Matches (html, "<" + Regex.Escape (tag) + @"\b([^>]*)>", RegexOptions.IgnoreCase)
				.Cast<Match> ().Select (tagMatch => Element (tagMatch.Groups [1].Value)).ToList ();
			return Make<IElementCollection> ((name, args) => name == "GetEnumerator" ? (object) elements.GetEnumerator () : null);
		}

		// Attribute names are case-insensitive in HTML; a missing attribute reads as "".
		static IElement Element (string attributes)
		{
			var values = new Dictionary<string, string> (StringComparer.OrdinalIgnoreCase);
			foreach (Match attribute in Regex.Matches (attributes, @"([\w-]+)\s*=\s*""([^""]*)"""))
				values [attribute.Groups [1].Value] = WebUtility.HtmlDecode (attribute.Groups [2].Value);
			return Make<IElement> ((name, args) => {
				if (name != "GetAttribute")
					return null;
				string value;
				return values.TryGetValue ((string) args [0], out value) ? value : "";
			});
		}
	}
}
