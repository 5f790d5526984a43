// Stand-in browser engine: Mono's WebBrowser control loads it when MONO_BROWSER_ENGINE=webkit,
// since Debian packages no engine for it. It renders nothing: Navigation.Go fetches the url's
// text (http and file urls) and raises LoadFinished, and Document.DocumentElement.OuterHTML
// gives that text. Only the members that WinForms calls do anything.
// It is C#, because Visual Basic can't declare IWebBrowser.CreateNewWindow, an event whose
// delegate returns a value.
using System;
using System.Net;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using System.Text;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67 // events that WinForms subscribes to and this engine never raises

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        Control host;
        IDocument document;
        string url;

        public bool Load(IntPtr handle, int width, int height)
        {
            host = Control.FromHandle(handle);
            return host != null;
        }

        // Returns at once; the page's text, or the error's message, arrives with LoadFinished.
        public void Go(string url)
        {
            this.url = url;
            try {
                var client = new WebClient { Encoding = Encoding.UTF8 };
                client.DownloadStringCompleted += (s, e) =>
                    Finish(url, e.Error == null ? e.Result : e.Error.Message);
                client.DownloadStringAsync(new Uri(url));
            } catch (System.Exception e) {
                Finish("about:blank", e.Message);
            }
        }

        void Finish(string uri, string text)
        {
            host.BeginInvoke((MethodInvoker)delegate {
                document = (IDocument)new Node(typeof(IDocument), text).GetTransparentProxy();
                LoadFinished?.Invoke(this, new LoadFinishedEventArgs(uri));
            });
        }

        // A document or element that answers only what WinForms reads of it.
        class Node : RealProxy
        {
            readonly string text;

            public Node(Type type, string text) : base(type) { this.text = text; }

            public override IMessage Invoke(IMessage message)
            {
                var call = (IMethodCallMessage)message;
                switch (call.MethodName) {
                case "get_DocumentElement":
                    return new ReturnMessage(new Node(typeof(IElement), text).GetTransparentProxy(), null, 0, null, call);
                case "get_OuterHTML":
                    return new ReturnMessage(text, null, 0, null, call);
                default:
                    return new ReturnMessage(new NotSupportedException(call.MethodName), call);
                }
            }
        }

        public IDocument Document => document;
        public INavigation Navigation => this;
        public bool Initialized => host != null;

        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }

        public void Render(byte[] data) => throw new NotSupportedException();
        public void Render(string html) => throw new NotSupportedException();
        public void Render(string html, string uri, string contentType) => throw new NotSupportedException();
        public void ExecuteScript(string script) => throw new NotSupportedException();
        public IWindow Window => throw new NotSupportedException();
        public bool Offline { get => false; set => throw new NotSupportedException(); }

        public bool CanGoBack => false;
        public bool CanGoForward => false;
        public int HistoryCount => 0;
        public bool Back() => throw new NotSupportedException();
        public bool Forward() => throw new NotSupportedException();
        public void Home() => throw new NotSupportedException();
        public void Reload() => throw new NotSupportedException();
        // WinForms calls it as the control's visibility changes: fetches the last url again.
        public void Reload(ReloadOption option) { if (url != null) Go(url); }
        public void Stop() => throw new NotSupportedException();
        public void Go(int offset) => throw new NotSupportedException();
        public void Go(int offset, bool relative) => throw new NotSupportedException();
        public void Go(string url, LoadFlags flags) => throw new NotSupportedException();

        public event NodeEventHandler KeyDown, KeyPress, KeyUp;
        public event NodeEventHandler MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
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
