// Stands in for the web browser engine behind Mono's System.Windows.Forms.WebBrowser (the
// Mono.WebKit.WebBrowser Mono loads from the assembly mono-webkit when MONO_BROWSER_ENGINE=webkit).
// It loads about:blank, keeps the HTML written into the document's body and shows it in the
// control as text; the engine members the programs never reach are refused.
using System;
using System.Drawing;
using System.Net;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 0067
    public class WebBrowser : IWebBrowser, INavigation
    {
        private Label _lblPage;
        private IDocument _document;
        private string _strUrl;

        public bool Load(IntPtr handle, int width, int height)
        {
            _lblPage = new Label();
            _lblPage.Dock = DockStyle.Fill;
            _lblPage.BackColor = Color.White;
            _lblPage.Padding = new Padding(8);
            Control.FromHandle(handle).Controls.Add(_lblPage);
            return true;
        }

        public void Go(string url)
        {
            if (url != "about:blank")
                throw new NotSupportedException("Only about:blank can be loaded: " + url);

            _strUrl = url;
            _lblPage.Text = "";
            _document = (IDocument)new Node(typeof(IDocument), _lblPage).GetTransparentProxy();
            Loaded();
        }

        // The page is made in memory by the program, so a reload (Mono's control reloads when it
        // is enabled or disabled) finds it as it is.
        public void Reload()
        {
            if (_document != null)
                Loaded();
        }

        public void Reload(ReloadOption option) { Reload(); }

        private void Loaded()
        {
            if (LoadStarted != null)
                LoadStarted(this, new LoadStartedEventArgs(_strUrl, ""));
            if (LoadFinished != null)
                LoadFinished(this, new LoadFinishedEventArgs(_strUrl));
        }

        public IDocument Document { get { return _document; } }
        public INavigation Navigation { get { return this; } }
        public bool Initialized { get { return _lblPage != null; } }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }

        // Shown, hidden, resized (the page is docked) and focus changes need nothing here.
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Shutdown() { }
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Stop() { }

        public void Render(byte[] data) { throw new NotSupportedException(); }
        public void Render(string html) { throw new NotSupportedException(); }
        public void Render(string html, string uri, string contentType) { throw new NotSupportedException(); }
        public void ExecuteScript(string script) { throw new NotSupportedException(); }
        public IWindow Window { get { throw new NotSupportedException(); } }
        public bool Offline { get { return false; } set { throw new NotSupportedException(); } }
        public void Home() { throw new NotSupportedException(); }
        public void Go(int index) { throw new NotSupportedException(); }
        public void Go(int index, bool relative) { throw new NotSupportedException(); }
        public void Go(string url, LoadFlags flags) { throw new NotSupportedException(); }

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
#pragma warning restore 0067

    /// <summary>
    /// The blank page's document and its body element: the document gives its Body, the body
    /// keeps its InnerHTML and shows it as text (line breaks kept, other tags left out). Any other
    /// DOM member is refused.
    /// </summary>
    internal class Node : RealProxy
    {
        private readonly Label _lblPage;
        private readonly object _objBody;
        private string _strInnerHtml = "";

        public Node(Type typInterface, Label lblPage) : base(typInterface)
        {
            _lblPage = lblPage;
            if (typInterface == typeof(IDocument))
                _objBody = new Node(typeof(IElement), lblPage).GetTransparentProxy();
        }

        public override IMessage Invoke(IMessage msg)
        {
            IMethodCallMessage mcmCall = (IMethodCallMessage)msg;
            object objReturn = null;

            if (mcmCall.MethodName == "get_Body" && _objBody != null)
            {
                objReturn = _objBody;
            }
            else if (mcmCall.MethodName == "get_InnerHTML" && _objBody == null)
            {
                objReturn = _strInnerHtml;
            }
            else if (mcmCall.MethodName == "set_InnerHTML" && _objBody == null)
            {
                _strInnerHtml = (string)mcmCall.InArgs[0];
                string strText = Regex.Replace(_strInnerHtml, @"<br\s*/?>", "\n", RegexOptions.IgnoreCase);
                _lblPage.Text = WebUtility.HtmlDecode(Regex.Replace(strText, "<[^>]*>", ""));
            }
            else
            {
                return new ReturnMessage(new NotSupportedException(mcmCall.MethodName), mcmCall);
            }

            return new ReturnMessage(objReturn, null, 0, mcmCall.LogicalCallContext, mcmCall);
        }
    }
}
