// Stands in for the WebKit engine that Mono's WebBrowser control loads (assembly mono-webkit, type
// Mono.WebKit.WebBrowser) when MONO_BROWSER_ENGINE=webkit. Go fetches the address over HTTP (so
// http_proxy is honoured), raises the load events the control listens for and keeps the page, whose
// body gives its text. It draws nothing; every other member does nothing.
using System;
using System.IO;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        Page page;

        public void Go(string url)
        {
            // Unlike a real engine, which fetches in the background and raises these events later
            // as the page arrives, this stub does the whole load inside this call, so every event
            // has fired by the time Go returns.
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            string html;
            try
            {
                using (var client = new WebClient { Encoding = Encoding.UTF8 })
                    html = client.DownloadString(url);
            }
            catch (WebException ex)
            {
                html = WebUtility.HtmlEncode(ex.Message); // a browser shows an error page instead
            }
            page = new Page(url, html);
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            ProgressChanged?.Invoke(this, new ProgressChangedEventArgs(1, 1));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        public void Go(string url, LoadFlags flags) { Go(url); }
        public bool Load(IntPtr handle, int width, int height) { return true; }
        public bool Initialized { get { return true; } }
        public IDocument Document { get { return page; } }
        public INavigation Navigation { get { return this; } }

        public bool Offline { get; set; }
        public IWindow Window { get { return null; } }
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
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }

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

    // A loaded page: the document and its body element in one, whose InnerText is the body's text with
    // tags stripped, one line per block, each line ending in CR LF.
    class Page : IDocument, IElement
    {
        static readonly RegexOptions Opt = RegexOptions.IgnoreCase | RegexOptions.Singleline;
        readonly string url, html;

        public Page(string url, string html)
        {
            this.url = url;
            var body = Regex.Match(html, "<body[^>]*>(.*)</body>", Opt);
            this.html = body.Success ? body.Groups[1].Value : html;
        }

        public string InnerText
        {
            get
            {
                // A real engine derives innerText from the rendered page, so elements hidden by
                // CSS are left out; here only script and style content is dropped, and all other
                // text stays.
                string s = Regex.Replace(html, "<(script|style)\\b.*?</\\1>", "", Opt);
                s = Regex.Replace(s, "\\s+", " ");
                s = Regex.Replace(s, "</?(p|div|br|tr|li|ul|ol|table|h[1-6])\\b[^>]*>", "\n", Opt);
                s = Regex.Replace(s, "<t[dh]\\b[^>]*>", " ", Opt);
                s = WebUtility.HtmlDecode(Regex.Replace(s, "<[^>]*>", ""));
                var text = new StringBuilder();
                foreach (string line in s.Split('\n'))
                    if (line.Trim().Length > 0) text.Append(Regex.Replace(line.Trim(), "\\s+", " ")).Append("\r\n");
                return text.ToString();
            }
            // Assigning InnerText, or InnerHTML below, is ignored here, whereas on a real element
            // it replaces the element's content with the new text or markup.
            set { }
        }
        /// <summary>
        /// Body and DocumentElement both return this same object, whereas in a real DOM the
        /// document element is the html element and the body is its child; TagName is likewise
        /// fixed at BODY.
        /// </summary>
        public IElement Body { get { return this; } }
        public IElement DocumentElement { get { return this; } }
        public string Url { get { return url; } }
        public string InnerHTML { get { return html; } set { } }

        public IAttribute CreateAttribute(string name) { return null; }
        public IElement CreateElement(string tagName) { return null; }
        public IElement GetElement(int x, int y) { return null; }
        public IElement GetElementById(string id) { return null; }
        public IElementCollection GetElementsByTagName(string id) { return null; }
        public string InvokeScript(string script) { return null; }
        public void Write(string text) { }
        public IElement Active { get { return null; } }
        public string ActiveLinkColor { get; set; }
        public IElementCollection Anchors { get { return null; } }
        public IElementCollection Applets { get { return null; } }
        public string BackColor { get; set; }
        public string Background { get; set; }
        public string Charset { get; set; }
        public string Cookie { get; set; }
        public IDocumentType DocType { get { return null; } }
        public string Domain { get { return null; } }
        public string ForeColor { get; set; }
        public IElementCollection Forms { get { return null; } }
        public IElementCollection Images { get { return null; } }
        public IDOMImplementation Implementation { get { return null; } }
        public string LinkColor { get; set; }
        public IElementCollection Links { get { return null; } }
        public IStylesheetList Stylesheets { get { return null; } }
        public string Title { get; set; }
        public string VisitedLinkColor { get; set; }
        public IWindow Window { get { return null; } }
        public event EventHandler LoadStopped;

        public IElement AppendChild(IElement child) { return null; }
        public void Blur() { }
        public void Focus() { }
        public string GetAttribute(string name) { return null; }
        public bool HasAttribute(string name) { return false; }
        public void ScrollIntoView(bool alignWithTop) { }
        public void SetAttribute(string name, string value) { }
        public IElementCollection All { get { return null; } }
        public IElementCollection Children { get { return null; } }
        public int ClientHeight { get { return 0; } }
        public int ClientWidth { get { return 0; } }
        public Stream ContentStream { get { return null; } }
        public bool Disabled { get; set; }
        public int OffsetHeight { get { return 0; } }
        public int OffsetLeft { get { return 0; } }
        public IElement OffsetParent { get { return null; } }
        public int OffsetTop { get { return 0; } }
        public int OffsetWidth { get { return 0; } }
        public string OuterHTML { get; set; }
        public string OuterText { get; set; }
        public int ScrollHeight { get { return 0; } }
        public int ScrollLeft { get; set; }
        public int ScrollTop { get; set; }
        public int ScrollWidth { get { return 0; } }
        public string Style { get; set; }
        public int TabIndex { get; set; }
        public string TagName { get { return "BODY"; } }

        public INode AppendChild(INode child) { return null; }
        public void AttachEventHandler(string eventName, Delegate handler) { }
        public void AttachEventHandler(string eventName, EventHandler handler) { }
        public void DetachEventHandler(string eventName, Delegate handler) { }
        public void DetachEventHandler(string eventName, EventHandler handler) { }
        public void FireEvent(string eventName) { }
        public INode InsertBefore(INode newChild, INode refChild) { return null; }
        public INode RemoveChild(INode child) { return null; }
        public INode ReplaceChild(INode newChild, INode oldChild) { return null; }
        public IntPtr AccessibleObject { get { return IntPtr.Zero; } }
        public IAttributeCollection Attributes { get { return null; } }
        public INodeList ChildNodes { get { return null; } }
        public INode FirstChild { get { return null; } }
        public INode LastChild { get { return null; } }
        public string LocalName { get { return null; } }
        public INode Next { get { return null; } }
        /// <summary>
        /// Owner returns the page itself and Type always reports Element, whereas a real element's
        /// owner is a separate document node.
        /// </summary>
        public IDocument Owner { get { return this; } }
        public INode Parent { get { return null; } }
        public INode Previous { get { return null; } }
        public NodeType Type { get { return NodeType.Element; } }
        public string Value { get; set; }
        public event NodeEventHandler Click, DoubleClick, KeyDown, KeyPress, KeyUp, MouseDown, MouseEnter,
                                      MouseLeave, MouseMove, MouseOver, MouseUp, OnBlur, OnFocus;
    }
}
