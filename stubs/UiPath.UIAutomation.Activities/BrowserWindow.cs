// Stand-in for a browser window: the page the ACME site served, the page's open alert dialog, and the window state.
using System;
using AcmeSite;

namespace UiPath.UIAutomationNext
{
    public sealed class BrowserWindow : UiPath.Core.UiElement
    {
        /// <summary>Opens a window at a URL: the site is loaded anew and only the URL's path is served.</summary>
        public BrowserWindow(string url)
        {
            var uri = new Uri(url.Trim());
            Url = uri.ToString();
            Host = uri.Host;
            Site = Site.Load();
            Session = new Session();
            Page = Site.Open(uri.AbsolutePath, Session);
        }

        public string Url { get; }
        public string Host { get; }
        public Site Site { get; }
        public Session Session { get; }
        public Page Page { get; private set; }
        /// <summary>The open alert: an element with role 'dialog' named "&lt;host&gt; says" holding a 'push button' OK; null when none.</summary>
        public Element Dialog { get; private set; }

        /// <summary>Clicks an element of the page or of the open dialog (OK closes the dialog).</summary>
        internal void Click(Element element)
        {
            if (Dialog != null && IsInDialog(element))
            {
                if (element.Role == "push button") Dialog = null;
                return;
            }
            var next = Site.Click(Page, element, Session);
            if (ReferenceEquals(next, Page)) return;
            Page = next;
            if (next.Alert != null)
                Dialog = new Element("DIALOG", Host + " says") { Role = "dialog" }.Add(
                    new Element("TEXT", next.Alert) { Role = "text" },
                    new Element("BUTTON", "OK") { Role = "push button" });
        }

        private bool IsInDialog(Element element)
        {
            for (var e = element; e != null; e = e.Parent)
                if (ReferenceEquals(e, Dialog)) return true;
            return false;
        }

        public override string ToString() =>
            $"Browser window '{Page.Title}'" + (Maximized ? " (maximized)" : "") + (Dialog != null ? $" with dialog '{Dialog.Text}'" : "");
    }
}
