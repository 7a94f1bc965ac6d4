// A stand-in for the browser engine that Mono's WebBrowser control loads as "mono-webkit" when
// MONO_BROWSER_ENGINE=webkit: Debian's Mono ships no engine, so without it no pane loads a page.
// It renders nothing and uses no network: it keeps each pane's history, raises the load events
// that the control turns into Navigating, Navigated and DocumentCompleted, and draws the current
// address at the top left of the pane. It is written in C# because Visual Basic cannot implement
// IWebBrowser: its CreateNewWindow event's delegate returns a value (BC31084).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67 // the engine's other events are never raised

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly List<string> history = new List<string> ();
		int position = -1;
		Control control;

		public bool Load (IntPtr handle, int width, int height)
		{
			control = Control.FromHandle (handle);
			if (control != null)
				control.Paint += (sender, e) => {
					if (position >= 0)
						e.Graphics.DrawString (history [position], control.Font, Brushes.Black, 0, 0);
				};
			return true;
		}

		void Show ()
		{
			string address = history [position];
			LoadStarted?.Invoke (this, new LoadStartedEventArgs (address, null));
			LoadCommited?.Invoke (this, new LoadCommitedEventArgs (address));
			LoadFinished?.Invoke (this, new LoadFinishedEventArgs (address));
			control?.Invalidate ();
		}

		public void Go (string url)
		{
			string address = (url ?? "").Trim ();
			int colon = address.IndexOf (':');
			if (address.Length == 0)
				address = "about:blank";
			else if (colon < 1 || !Uri.CheckSchemeName (address.Substring (0, colon))
				|| (colon + 1 < address.Length && char.IsDigit (address [colon + 1]))) // host:port
				address = "http://" + address;
			if (!Uri.TryCreate (address, UriKind.Absolute, out _))
				return;
			history.RemoveRange (position + 1, history.Count - position - 1);
			history.Add (address);
			position++;
			Show ();
		}

		public void Go (string url, LoadFlags flags) { Go (url); }

		public void Go (int index, bool relative)
		{
			int target = relative ? position + index : index;
			if (target < 0 || target >= history.Count)
				return;
			position = target;
			Show ();
		}

		public void Go (int index) { Go (index, false); }

		public bool Back ()
		{
			if (!CanGoBack)
				return false;
			Go (-1, true);
			return true;
		}

		public bool Forward ()
		{
			if (!CanGoForward)
				return false;
			Go (1, true);
			return true;
		}

		public void Home () { Go (history.Count > 0 ? history [0] : ""); }

		public void Reload () { Reload (ReloadOption.None); }

		public void Reload (ReloadOption option)
		{
			if (position >= 0)
				Show ();
		}

		public bool CanGoBack { get { return position > 0; } }
		public bool CanGoForward { get { return position < history.Count - 1; } }
		public int HistoryCount { get { return history.Count; } }
		public INavigation Navigation { get { return this; } }
		public bool Initialized { get { return true; } }
		public IDocument Document { get { return null; } }
		public IWindow Window { get { return null; } }
		public bool Offline { get { return false; } set { } }

		public void Stop () { }
		public void Shutdown () { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Activate () { }
		public void Deactivate () { }
		public void Resize (int width, int height) { }
		public void Render (byte[] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void ExecuteScript (string script) { }

		public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown,
			MouseEnter, MouseLeave, MouseMove, MouseUp;
		public event EventHandler Focus;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event AlertEventHandler Alert;
		public event LoadStartedEventHandler LoadStarted;
		public event LoadCommitedEventHandler LoadCommited;
		public event ProgressChangedEventHandler ProgressChanged;
		public event LoadFinishedEventHandler LoadFinished;
		public event StatusChangedEventHandler StatusChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event ContextMenuEventHandler ContextMenuShown;
		public event NavigationRequestedEventHandler NavigationRequested;
	}
}
