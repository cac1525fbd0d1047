// Stand-in for a web page served by ACME System 1, and for the browser session (cookie) it is served to.
using System.Collections.Generic;

namespace AcmeSite
{
    public sealed class Page
    {
        internal Page(string title, string path, Element root, string alert = null)
        {
            Title = title;
            Path = path;
            Root = root;
            Alert = alert;
        }

        public string Title { get; }
        public string Path { get; }
        public Element Root { get; }
        /// <summary>Every element, in document order.</summary>
        public IEnumerable<Element> Elements => Root.DescendantsAndSelf();
        /// <summary>Non-null when the action that produced this page raised a browser alert.</summary>
        public string Alert { get; }

        public override string ToString() => $"{Title} ({Path})";
    }

    /// <summary>The signed-in user of one browser window.</summary>
    public sealed class Session
    {
        /// <summary>E-mail of the signed-in user; null when signed out.</summary>
        public string User { get; internal set; }
    }
}
