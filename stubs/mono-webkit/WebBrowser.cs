// Stand-in browser engine, not a real one. Mono's System.Windows.Forms.WebBrowser hands every call
// to an engine that implements Mono.WebBrowser.IWebBrowser; its default engine needs Gecko
// libraries that Debian does not ship. With MONO_BROWSER_ENGINE=webkit, Mono.WebBrowser.Manager
// loads the assembly "mono-webkit" and creates Mono.WebKit.WebBrowser from it: this class. It
// fetches and renders nothing; it shows the address of each page in a label, keeps a history and
// raises the load events, which Mono's WebBrowser turns into Navigating, Navigated and
// DocumentCompleted.
// It is C# because Visual Basic cannot implement IWebBrowser: the delegate of its CreateNewWindow
// event returns Boolean, and VB refuses such an event (error BC31084), even as a Custom Event.
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 0067 // events of the interface that the stand-in never raises
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;
        Label page;

        public bool Load(IntPtr handle, int width, int height)
        {
            page = new Label { Dock = DockStyle.Fill, UseMnemonic = false };
            Control.FromHandle(handle).Controls.Add(page);
            Initialized = true;
            return true;
        }

        void Show(string url)
        {
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, null));
            page.Text = url;
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        public void Go(string url)
        {
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(url);
            current = history.Count - 1;
            Show(url);
        }

        public void Go(string url, LoadFlags flags) { Go(url); }

        public void Go(int index) { Go(index, false); }

        public void Go(int index, bool relative)
        {
            int target = relative ? current + index : index;
            if (target < 0 || target >= history.Count)
                return;
            current = target;
            Show(history[current]);
        }

        public bool Back()
        {
            if (!CanGoBack)
                return false;
            Go(-1, true);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward)
                return false;
            Go(1, true);
            return true;
        }

        // Mono calls Refresh, and so Reload, whenever the form's Enabled changes, even before any
        // page is loaded.
        public void Reload()
        {
            if (current >= 0)
                Show(history[current]);
        }

        public void Reload(ReloadOption option) { Reload(); }

        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;
        public INavigation Navigation => this;
        public bool Initialized { get; private set; }
        public bool Offline { get; set; }
        public IDocument Document => null;
        public IWindow Window => null;

        public void Home() { }
        public void Stop() { }
        public void Activate() { }
        public void Deactivate() { }
        public void ExecuteScript(string script) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void Resize(int width, int height) { }
        public void Shutdown() { }

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown;
        public event NodeEventHandler KeyPress;
        public event NodeEventHandler KeyUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NodeEventHandler MouseClick;
        public event NodeEventHandler MouseDoubleClick;
        public event NodeEventHandler MouseDown;
        public event NodeEventHandler MouseEnter;
        public event NodeEventHandler MouseLeave;
        public event NodeEventHandler MouseMove;
        public event NodeEventHandler MouseUp;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
