// Stand-in for the browser engine that Mono's WebBrowser control loads as the assembly mono-webkit
// when MONO_BROWSER_ENGINE=webkit: no engine is on this machine. It fetches a page over HTTP and
// shows its text (or the error's message) in a label, raising the load events; it renders no HTML.
// It is C#, not Visual Basic: Visual Basic cannot declare the CreateNewWindow event, whose
// delegate returns a Boolean (error BC31084, also for a Custom Event).
using System;
using System.Net;
using System.Threading;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        Label view;
        string url;

        public bool Load(IntPtr handle, int width, int height)
        {
            view = new Label { Dock = DockStyle.Fill };
            Control.FromHandle(handle).Controls.Add(view);
            return true;
        }

        public void Go(string url)
        {
            this.url = url;
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, null));
            ThreadPool.QueueUserWorkItem(state =>
            {
                string text;
                try { text = new WebClient().DownloadString(url); }
                catch (System.Exception e) { text = e.Message; }
                try { view.BeginInvoke(new Action(() => Show(url, text))); }
                catch (InvalidOperationException) { } // the window has closed meanwhile
            });
        }

        void Show(string url, string text)
        {
            view.Text = text;
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            ProgressChanged?.Invoke(this, new ProgressChangedEventArgs(1, 1));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        public void Go(string url, LoadFlags flags) { Go(url); }
        public void Reload() { Go(url); }
        public void Reload(ReloadOption option) { Go(url); }
        public INavigation Navigation { get { return this; } }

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
        public IDocument Document { get { return null; } }
        public bool Initialized { get { return false; } }
        public bool Offline { get; set; }
        public IWindow Window { get { return null; } }
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Home() { }
        public void Stop() { }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown,
            MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
