// Stand-in for a web-browser engine, not a real one: it renders nothing and fetches nothing.
// Mono's System.Windows.Forms.WebBrowser hands its work to an engine from Mono.WebBrowser.Manager,
// which, with MONO_BROWSER_ENGINE=webkit, loads this assembly (mono-webkit) and creates
// Mono.WebKit.WebBrowser. It keeps each pane's history, raises the load events for each change of
// page, and plays a link that opens a new window. It is C#, the one part of the project that is
// not Visual Basic, because Visual Basic cannot implement IWebBrowser: its CreateNewWindow event
// has a delegate that returns Boolean (BC31084).
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    /// <summary>
    /// Keeps one pane's history as a list of URLs with an index that starts at -1 when the list is
    /// empty, and fakes page loads over a single shared Document. Go(url) drops any forward
    /// entries, appends the URL and calls Show, while Back and Forward move one step only when
    /// CanGoBack or CanGoForward allows it. Show sets the document's URL, makes the body the active
    /// element, and raises LoadStarted, LoadCommited and LoadFinished in that order before it
    /// returns. OpenNewWindow makes a link element, or the body, active and then reports whether a
    /// CreateNewWindow handler cancelled. Most other members do nothing or throw
    /// NotSupportedException, and no other event is raised.
    /// </summary>
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;
        readonly Document document = new Document();

        public bool Load(IntPtr handle, int width, int height) => true;
        public IDocument Document => document;
        public INavigation Navigation => this;

        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;

        public void Go(string url)
        {
            // With history a, b, c and current 1, this removes one entry (c) from index 2, so
            // going to d leaves a, b, d with current 2. On the first call current is -1, so the
            // range is empty and nothing is removed.
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(url);
            Show(history.Count - 1);
        }

        public bool Back() => CanGoBack && Show(current - 1);
        public bool Forward() => CanGoForward && Show(current + 1);

        bool Show(int index)
        {
            current = index;
            string url = history[index];
            document.Url = url;
            document.Active = document.Body;
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, null));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
            return true;
        }

        /// <summary>
        /// What an engine does when a user clicks a link with target="_blank" (href is the link's),
        /// or a script calls window.open (href is null: the body stays active). Returns True when
        /// the host cancelled the new window.
        /// </summary>
        public bool OpenNewWindow(string href)
        {
            document.Active = href == null ? document.Body : new Element(href);
            // With no handler this gives false, so the window counts as not cancelled. With
            // several handlers, the multicast call returns only the last handler's result.
            return CreateNewWindow != null && CreateNewWindow(this, new CreateNewWindowEventArgs(false));
        }

        public event CreateNewWindowEventHandler CreateNewWindow;
        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;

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
        public bool Initialized => throw new NotSupportedException();
        public bool Offline { get => throw new NotSupportedException(); set { } }
        public IWindow Window => throw new NotSupportedException();

        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Go(string url, LoadFlags flags) { }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }
    }

    /// <summary>The page: its URL, and its focused element, the body unless a link has focus.</summary>
    class Document : Node, IDocument
    {
        public string Url { get; set; }
        public IElement Active { get; set; }
        public IElement Body { get; } = new Element(null);

        public IAttribute CreateAttribute(string name) => throw new NotSupportedException();
        public IElement CreateElement(string tagName) => throw new NotSupportedException();
        public IElement GetElement(int x, int y) => throw new NotSupportedException();
        public IElement GetElementById(string id) => throw new NotSupportedException();
        public IElementCollection GetElementsByTagName(string id) => throw new NotSupportedException();
        public string InvokeScript(string script) => throw new NotSupportedException();
        public void Write(string text) { }
        public string ActiveLinkColor { get => throw new NotSupportedException(); set { } }
        public IElementCollection Anchors => throw new NotSupportedException();
        public IElementCollection Applets => throw new NotSupportedException();
        public string BackColor { get => throw new NotSupportedException(); set { } }
        public string Background { get => throw new NotSupportedException(); set { } }
        public string Charset { get => throw new NotSupportedException(); set { } }
        public string Cookie { get => throw new NotSupportedException(); set { } }
        public IDocumentType DocType => throw new NotSupportedException();
        public IElement DocumentElement => throw new NotSupportedException();
        public string Domain => throw new NotSupportedException();
        public string ForeColor { get => throw new NotSupportedException(); set { } }
        public IElementCollection Forms => throw new NotSupportedException();
        public IElementCollection Images => throw new NotSupportedException();
        public IDOMImplementation Implementation => throw new NotSupportedException();
        public string LinkColor { get => throw new NotSupportedException(); set { } }
        public IElementCollection Links => throw new NotSupportedException();
        public IStylesheetList Stylesheets => throw new NotSupportedException();
        public string Title { get => throw new NotSupportedException(); set { } }
        public string VisitedLinkColor { get => throw new NotSupportedException(); set { } }
        public IWindow Window => throw new NotSupportedException();
        public event EventHandler LoadStopped;
    }

    /// <summary>An element of the page: the body (no href), or a link with its href.</summary>
    class Element : Node, IElement
    {
        readonly string href;

        public Element(string href) { this.href = href; }

        public string GetAttribute(string name) => name == "href" && href != null ? href : "";

        public IElement AppendChild(IElement child) => throw new NotSupportedException();
        public void Blur() { }
        public void Focus() { }
        public IElementCollection GetElementsByTagName(string id) => throw new NotSupportedException();
        public bool HasAttribute(string name) => throw new NotSupportedException();
        public void ScrollIntoView(bool alignWithTop) { }
        public void SetAttribute(string name, string value) { }
        public IElementCollection All => throw new NotSupportedException();
        public IElementCollection Children => throw new NotSupportedException();
        public int ClientHeight => throw new NotSupportedException();
        public int ClientWidth => throw new NotSupportedException();
        public System.IO.Stream ContentStream => throw new NotSupportedException();
        public bool Disabled { get => throw new NotSupportedException(); set { } }
        public string InnerHTML { get => throw new NotSupportedException(); set { } }
        public string InnerText { get => throw new NotSupportedException(); set { } }
        public int OffsetHeight => throw new NotSupportedException();
        public int OffsetLeft => throw new NotSupportedException();
        public IElement OffsetParent => throw new NotSupportedException();
        public int OffsetTop => throw new NotSupportedException();
        public int OffsetWidth => throw new NotSupportedException();
        public string OuterHTML { get => throw new NotSupportedException(); set { } }
        public string OuterText { get => throw new NotSupportedException(); set { } }
        public int ScrollHeight => throw new NotSupportedException();
        public int ScrollLeft { get => throw new NotSupportedException(); set { } }
        public int ScrollTop { get => throw new NotSupportedException(); set { } }
        public int ScrollWidth => throw new NotSupportedException();
        public string Style { get => throw new NotSupportedException(); set { } }
        public int TabIndex { get => throw new NotSupportedException(); set { } }
        public string TagName => throw new NotSupportedException();
    }

    /// <summary>What the document and its elements share as nodes: nothing that this stand-in uses.</summary>
    abstract class Node : INode
    {
        public INode AppendChild(INode child) => throw new NotSupportedException();
        public void AttachEventHandler(string eventName, Delegate handler) { }
        public void AttachEventHandler(string eventName, EventHandler handler) { }
        public void DetachEventHandler(string eventName, Delegate handler) { }
        public void DetachEventHandler(string eventName, EventHandler handler) { }
        public void FireEvent(string eventName) { }
        public INode InsertBefore(INode newChild, INode refChild) => throw new NotSupportedException();
        public INode RemoveChild(INode child) => throw new NotSupportedException();
        public INode ReplaceChild(INode newChild, INode oldChild) => throw new NotSupportedException();
        public IntPtr AccessibleObject => throw new NotSupportedException();
        public IAttributeCollection Attributes => throw new NotSupportedException();
        public INodeList ChildNodes => throw new NotSupportedException();
        public INode FirstChild => throw new NotSupportedException();
        public INode LastChild => throw new NotSupportedException();
        public string LocalName => throw new NotSupportedException();
        public INode Next => throw new NotSupportedException();
        public IDocument Owner => throw new NotSupportedException();
        public INode Parent => throw new NotSupportedException();
        public INode Previous => throw new NotSupportedException();
        public NodeType Type => throw new NotSupportedException();
        public string Value { get => throw new NotSupportedException(); set { } }
        public event NodeEventHandler Click, DoubleClick, KeyDown, KeyPress, KeyUp, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseOver, MouseUp, OnBlur, OnFocus;
    }
}
