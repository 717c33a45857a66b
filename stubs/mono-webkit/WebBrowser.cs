// A stand-in for a browser engine, not a browser: Mono's WebBrowser control loads it when
// MONO_BROWSER_ENGINE=webkit. It fetches and renders nothing; Go(address) only reports the
// navigation to the control (so its Navigating, Navigated and Url follow) and shows the address.
using System;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 67
    public class WebBrowser : IWebBrowser, INavigation
    {
        Label page;

        public bool Load(IntPtr handle, int width, int height)
        {
            page = new Label { Dock = DockStyle.Fill, TextAlign = System.Drawing.ContentAlignment.MiddleCenter };
            Control.FromHandle(handle).Controls.Add(page);
            return true;
        }

        public void Go(string url)
        {
            // An engine loads only an absolute address; an empty one is not.
            Uri uri;
            if (!Uri.TryCreate(url, UriKind.Absolute, out uri))
                return;
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, null));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            page.Text = url;
        }

        public void Go(string url, LoadFlags flags) { Go(url); }

        public INavigation Navigation { get { return this; } }

        public bool Initialized { get { return page != null; } }
        public IWindow Window { get { return null; } }
        /// <summary>
        /// Document is always null in this stub, so the control gets no DOM, unlike a real engine,
        /// which exposes the document of the loaded page.
        /// </summary>
        public IDocument Document { get { return null; } }
        public bool Offline { get; set; }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }

        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void ExecuteScript(string script) { }
        /// <summary>
        /// Back and Forward always return false here and the history stays empty, whereas a real
        /// engine steps through the pages it has visited.
        /// </summary>
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }
        public void Go(int offset) { }
        public void Go(int offset, bool relative) { }

        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick,
            MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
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
