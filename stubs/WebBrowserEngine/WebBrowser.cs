// Stand-in for the web browser engine behind Mono's WebBrowser control, which has none here (Mono
// loads this assembly when MONO_BROWSER_ENGINE=webkit). It renders nothing and has no document: it
// only goes through the loading of a page, so that the control is ready (IsBusy false) once it has
// a size and after each navigation, as a real engine is.
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        bool sized;
        readonly List<string> history = new List<string>();
        int current = -1;

        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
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

        // Goes through the loading of a page: started, committed, finished.
        void Open(string url)
        {
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        public bool Load(IntPtr handle, int width, int height) { return true; }

        // The blank page is loaded once the control has a size.
        public void Resize(int width, int height)
        {
            if (sized) return;
            sized = true;
            Open("about:blank");
        }

        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Render(byte[] data) { Open("about:blank"); }
        public void Render(string html) { Open("about:blank"); }
        public void Render(string html, string uri, string contentType) { Open(uri); }
        public void ExecuteScript(string script) { }

        public bool Initialized { get { return true; } }
        public IWindow Window { get { return null; } }
        public IDocument Document { get { return null; } }
        public bool Offline { get; set; }
        public INavigation Navigation { get { return this; } }

        public bool CanGoBack { get { return current > 0; } }
        public bool CanGoForward { get { return current < history.Count - 1; } }
        public int HistoryCount { get { return history.Count; } }
        public bool Back() { if (!CanGoBack) return false; Go(-1, true); return true; }
        public bool Forward() { if (!CanGoForward) return false; Go(1, true); return true; }
        public void Home() { Go("about:blank"); }
        public void Reload() { if (current >= 0) Open(history[current]); }
        public void Reload(ReloadOption option) { Reload(); }
        public void Stop() { }
        public void Go(int index) { Go(index, false); }
        public void Go(int index, bool relative)
        {
            int target = relative ? current + index : index;
            if (target < 0 || target >= history.Count) return;
            current = target;
            Open(history[current]);
        }
        public void Go(string url)
        {
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(url);
            current = history.Count - 1;
            Open(url);
        }
        public void Go(string url, LoadFlags flags) { Go(url); }
    }
}
