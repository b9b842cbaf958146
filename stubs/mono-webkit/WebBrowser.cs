// Stand-in for the browser engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE=webkit
// (type Mono.WebKit.WebBrowser in an assembly named mono-webkit); Debian has no engine for that control.
// It draws nothing: each navigation is reported as started, committed and finished, and the document
// keeps the HTML last set on it. It is C#, because Visual Basic cannot implement IWebBrowser: the
// delegate of its CreateNewWindow event returns Boolean (error BC31084).
using System;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 0067
namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser
    {
        internal string html = "";

        public bool Load(IntPtr handle, int width, int height) { return true; }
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
        public bool Initialized { get { return true; } }
        public bool Offline { get; set; }
        public IWindow Window { get { return null; } }
        public IDocument Document { get { return (IDocument)new Part(typeof(IDocument), this).GetTransparentProxy(); } }
        public INavigation Navigation { get { return (INavigation)new Part(typeof(INavigation), this).GetTransparentProxy(); } }

        internal void Go(string url)
        {
            if (LoadStarted != null) LoadStarted(this, new LoadStartedEventArgs(url, ""));
            if (LoadCommited != null) LoadCommited(this, new LoadCommitedEventArgs(url));
            if (LoadFinished != null) LoadFinished(this, new LoadFinishedEventArgs(url));
        }

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp;
        public event NodeEventHandler MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }

    // Answers IDocument, IElement and INavigation: Navigation.Go(url) and the document element's
    // OuterHTML do their work; every other member returns its type's default value.
    class Part : RealProxy
    {
        readonly WebBrowser browser;

        public Part(Type type, WebBrowser browser) : base(type) { this.browser = browser; }

        public override IMessage Invoke(IMessage message)
        {
            var call = (IMethodCallMessage)message;
            var type = ((System.Reflection.MethodInfo)call.MethodBase).ReturnType;
            object result = type.IsValueType && type != typeof(void) ? Activator.CreateInstance(type) : null;
            switch (call.MethodName)
            {
                case "get_DocumentElement": result = new Part(typeof(IElement), browser).GetTransparentProxy(); break;
                case "get_OuterHTML": result = browser.html; break;
                case "set_OuterHTML": browser.html = (string)call.Args[0]; break;
                case "Go": if (call.Args[0] is string) browser.Go((string)call.Args[0]); break;
            }
            return new ReturnMessage(result, null, 0, call.LogicalCallContext, call);
        }
    }
}
