// Stand-in for an element of an ACME System 1 web page (a DOM node as the browser exposes it).
using System.Collections.Generic;

namespace AcmeSite
{
    public sealed class Element
    {
        private readonly List<Element> children = new List<Element>();

        public Element(string tag, string text = "")
        {
            Tag = (tag ?? "").ToUpperInvariant();
            Text = text ?? "";
        }

        public string Tag { get; }
        public string Id { get; init; } = "";
        public string Type { get; init; } = "";
        /// <summary>Visible text; an INPUT's text is the text of its label.</summary>
        public string Text { get; init; }
        /// <summary>Accessibility role, used by dialog controls ("dialog", "push button").</summary>
        public string Role { get; init; } = "";
        /// <summary>Current value of an INPUT.</summary>
        public string Value { get; set; } = "";
        public Element Parent { get; private set; }
        public IReadOnlyList<Element> Children => children;

        /// <summary>Id of the nearest ancestor that has an Id ("" when none).</summary>
        public string ParentId
        {
            get
            {
                for (var p = Parent; p != null; p = p.Parent)
                    if (p.Id.Length > 0) return p.Id;
                return "";
            }
        }

        /// <summary>What a click does: a path to open, or a site command; null when nothing.</summary>
        internal string Action { get; init; }

        public Element Add(params Element[] items)
        {
            foreach (var item in items)
            {
                item.Parent = this;
                children.Add(item);
            }
            return this;
        }

        /// <summary>This element and everything below it, in document order.</summary>
        public IEnumerable<Element> DescendantsAndSelf()
        {
            yield return this;
            foreach (var child in children)
                foreach (var e in child.DescendantsAndSelf())
                    yield return e;
        }

        public override string ToString() => Id.Length > 0 ? $"{Tag}#{Id} '{Text}'" : $"{Tag} '{Text}'";
    }
}
