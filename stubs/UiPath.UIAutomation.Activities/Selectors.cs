// Stand-in for selector matching: webctrl/ctrl/html selector nodes matched against the stand-in browser's elements.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Text.RegularExpressions;
using AcmeSite;

namespace UiPath.UIAutomationNext
{
    internal static class Selectors
    {
        internal sealed class Node
        {
            public string Kind;
            public List<KeyValuePair<string, string>> Attributes = new List<KeyValuePair<string, string>>();
            public string this[string name] => Attributes.Where(a => a.Key == name).Select(a => a.Value).FirstOrDefault();
        }

        private static readonly Regex NodePattern = new Regex(@"<\s*([\w:.-]+)((?:\s+[\w:.-]+\s*=\s*(?:'[^']*'|""[^""]*""))*)\s*/?\s*>");
        private static readonly Regex AttributePattern = new Regex(@"([\w:.-]+)\s*=\s*(?:'([^']*)'|""([^""]*)"")");

        /// <summary>The nodes of a selector, attribute names lower case, values with XML entities decoded.</summary>
        internal static List<Node> Parse(string selector)
        {
            var nodes = new List<Node>();
            if (string.IsNullOrWhiteSpace(selector)) return nodes;
            foreach (Match m in NodePattern.Matches(selector))
            {
                var node = new Node { Kind = m.Groups[1].Value.ToLowerInvariant() };
                foreach (Match a in AttributePattern.Matches(m.Groups[2].Value))
                {
                    var value = a.Groups[2].Success ? a.Groups[2].Value : a.Groups[3].Value;
                    node.Attributes.Add(new KeyValuePair<string, string>(a.Groups[1].Value.ToLowerInvariant(), WebUtility.HtmlDecode(value)));
                }
                nodes.Add(node);
            }
            return nodes;
        }

        /// <summary>A scope matches unless an html node's title differs from the page title (app, cls and wnd are not compared).</summary>
        internal static bool ScopeMatches(string scope, BrowserWindow window, bool caseSensitive) =>
            Parse(scope).All(n => TitleMatches(n, window, caseSensitive));

        private static bool TitleMatches(Node node, BrowserWindow window, bool caseSensitive) =>
            node.Kind != "html" || node["title"] == null || Like(window.Page.Title, node["title"], caseSensitive);

        /// <summary>
        /// The element a selector names: each webctrl/ctrl node is matched below the previous one's match
        /// (the first among the page's elements, or the open dialog's for ctrl); idx picks among matches.
        /// </summary>
        internal static Element Find(string selector, BrowserWindow window, bool caseSensitive)
        {
            Element found = null;
            var any = false;
            foreach (var node in Parse(selector))
            {
                if (node.Kind == "html" || node.Kind == "wnd")
                {
                    if (!TitleMatches(node, window, caseSensitive)) return null;
                    continue;
                }
                any = true;
                IEnumerable<Element> candidates = found != null ? found.DescendantsAndSelf().Skip(1)
                    : node.Kind == "ctrl" ? window.Dialog?.DescendantsAndSelf() ?? Enumerable.Empty<Element>()
                    : window.Page.Elements;
                var matches = candidates.Where(e => Matches(e, node, caseSensitive)).ToList();
                var index = int.TryParse(node["idx"], out var idx) ? idx : 1;
                if (index < 1 || index > matches.Count) return null;
                found = matches[index - 1];
            }
            return any ? found : null;
        }

        private static bool Matches(Element element, Node node, bool caseSensitive)
        {
            foreach (var attribute in node.Attributes)
            {
                string actual;
                switch (attribute.Key)
                {
                    case "tag": actual = element.Tag; break;
                    case "id": case "automationid": actual = element.Id; break;
                    case "parentid": actual = element.ParentId; break;
                    case "type": actual = element.Type; break;
                    case "aaname": case "name": case "check:text": case "check:fulltext": actual = element.Text; break;
                    case "role": actual = element.Role; break;
                    default: continue; // idx is applied by Find; other attributes are not compared
                }
                if (!Like(actual, attribute.Value, caseSensitive && attribute.Key != "tag")) return false;
            }
            return true;
        }

        /// <summary>Wildcard comparison: * is any run of characters, ? one character; '' matches only empty.</summary>
        internal static bool Like(string value, string pattern, bool caseSensitive)
        {
            var regex = "^" + Regex.Escape(pattern ?? "").Replace(@"\*", ".*").Replace(@"\?", ".") + "$";
            return Regex.IsMatch(value ?? "", regex, RegexOptions.Singleline | (caseSensitive ? RegexOptions.None : RegexOptions.IgnoreCase));
        }
    }
}
