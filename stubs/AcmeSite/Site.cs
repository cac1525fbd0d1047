// Stand-in for the ACME System 1 web application: its pages, log-in, invoice search and test-data reset.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text.Json;

namespace AcmeSite
{
    public sealed class Site
    {
        private const string TitlePrefix = "ACME System 1 - ";
        private const string LogIn = "!login", LogOut = "!logout", Search = "!search", ShowAll = "!showall", Reset = "!reset";
        private const string VendorSearchPath = "/invoices/search-by-vendor/";
        private const string WorkItemsPath = "/work-items", PageQuery = "?page=";
        private const int WorkItemsPerPage = 10;

        private readonly string dataFile;
        private readonly List<Dictionary<string, string>> users;

        private Site(string dataFile)
        {
            this.dataFile = dataFile;
            users = Read("users");
            ResetData();
        }

        /// <summary>Reads the JSON file named by ACME_DATA, else acme-data.json beside this assembly.</summary>
        public static Site Load()
        {
            // Users, work items and invoices are read from a local JSON file, and pages are built
            // in memory, whereas the real ACME System 1 is a hosted web application that serves
            // its pages and data from its own server.
            var file = Environment.GetEnvironmentVariable("ACME_DATA");
            if (string.IsNullOrEmpty(file))
            {
                var dir = Path.GetDirectoryName(typeof(Site).Assembly.Location);
                file = Path.Combine(string.IsNullOrEmpty(dir) ? AppContext.BaseDirectory : dir, "acme-data.json");
            }
            return new Site(Path.GetFullPath(file));
        }

        public IList<Dictionary<string, string>> WorkItems { get; set; }
        public IList<Dictionary<string, string>> Invoices { get; set; }

        /// <summary>Serves the page at a path (GET). Every page but the log-in page needs a signed-in user.</summary>
        public Page Open(string path, Session session)
        {
            var raw = "/" + StripQuery(path).Trim().Trim('/');
            var route = raw.ToLowerInvariant();
            if (route == "/login" || session?.User == null) return LogInPage();
            if (route == "/" || route == "/home" || route == "/dashboard") return Dashboard(session);
            if (route == WorkItemsPath) return WorkItemsPage(PageNumber(path));
            if (route == "/invoices/search") return SearchPage();
            if (route == "/invoices") return ResultsPage(Invoices, "/invoices");
            if (route.StartsWith(VendorSearchPath, StringComparison.Ordinal))
                return VendorResults(Uri.UnescapeDataString(raw.Substring(VendorSearchPath.Length)));
            if (route == "/reset-test-data") return ResetPage(null);
            return MakePage("Page Not Found", route, true, null, new Element("P", "The page you requested could not be found."));
        }

        /// <summary>Performs the element's action; returns the same page instance when nothing changes.</summary>
        public Page Click(Page page, Element element, Session session)
        {
            var action = element.Action;
            if (action == null) return page;
            if (action == LogIn)
            {
                var email = Input(page, "email").Trim();
                var password = Input(page, "password");
                var user = users.FirstOrDefault(u => string.Equals(Field(u, "email"), email, StringComparison.OrdinalIgnoreCase) && Field(u, "password") == password);
                if (user == null) return LogInPage();
                session.User = Field(user, "email");
                return Dashboard(session);
            }
            if (action == LogOut)
            {
                session.User = null;
                return LogInPage();
            }
            if (session.User == null) return LogInPage();
            if (action == Search) return VendorResults(page.Elements.First(e => e.Id == "vendorTaxID").Value);
            if (action == ShowAll) return ResultsPage(Invoices, "/invoices");
            if (action == Reset)
            {
                ResetData();
                return ResetPage("Test data was reset.");
            }
            return Open(action, session);
        }

        private void ResetData()
        {
            WorkItems = Read("workItems");
            Invoices = Read("invoices");
        }

        private List<Dictionary<string, string>> Read(string name)
        {
            using var doc = JsonDocument.Parse(File.ReadAllText(dataFile));
            var rows = new List<Dictionary<string, string>>();
            if (!doc.RootElement.TryGetProperty(name, out var array)) return rows;
            foreach (var item in array.EnumerateArray())
            {
                var row = new Dictionary<string, string>();
                foreach (var p in item.EnumerateObject())
                    row[p.Name] = p.Value.ValueKind == JsonValueKind.String ? p.Value.GetString() : p.Value.GetRawText();
                rows.Add(row);
            }
            return rows;
        }

        private static string Field(Dictionary<string, string> row, string key) => row.TryGetValue(key, out var v) ? v ?? "" : "";

        private static string Input(Page page, string type) =>
            page.Elements.FirstOrDefault(e => e.Tag == "INPUT" && e.Type == type)?.Value ?? "";

        private static int PageNumber(string path)
        {
            var at = path.IndexOf(PageQuery, StringComparison.OrdinalIgnoreCase);
            return at >= 0 && int.TryParse(path.Substring(at + PageQuery.Length), out var number) ? number : 1;
        }

        private static string StripQuery(string path)
        {
            path ??= "/";
            var cut = path.IndexOfAny(new[] { '?', '#' });
            return cut >= 0 ? path.Substring(0, cut) : path;
        }

        private static Page MakePage(string title, string path, bool menu, string alert, params Element[] content)
        {
            var body = new Element("BODY");
            if (menu)
                body.Add(new Element("DIV") { Id = "dashmenu" }.Add(
                    new Element("A", "Home") { Action = "/home" },
                    new Element("BUTTON", "Work Items") { Type = "button", Action = "/work-items" },
                    new Element("BUTTON", "Invoices") { Type = "button" },
                    new Element("A", "Search for Invoice") { Action = "/invoices/search" },
                    new Element("BUTTON", "User options") { Type = "button" },
                    new Element("A", "Reset test data") { Action = "/reset-test-data" },
                    new Element("A", "Log Out") { Action = LogOut }));
            body.Add(new Element("DIV").Add(content));
            return new Page(TitlePrefix + title, path, body, alert);
        }

        private static Page LogInPage() => MakePage("Log In", "/login", false, null,
            new Element("FORM").Add(
                new Element("LABEL", "Email:"),
                new Element("INPUT", "Email:") { Type = "email" },
                new Element("LABEL", "Password:"),
                new Element("INPUT", "Password:") { Type = "password" },
                new Element("BUTTON", "Login") { Type = "submit", Action = LogIn }));

        private Page Dashboard(Session session)
        {
            var user = users.FirstOrDefault(u => string.Equals(Field(u, "email"), session.User, StringComparison.OrdinalIgnoreCase));
            var name = user == null ? session.User : Field(user, "name");
            return MakePage("Dashboard", "/home", true, null, new Element("H1", $"Welcome, {name} to System 1."));
        }

        /// <summary>One page of the work items, with a Next link while later pages follow.</summary>
        private Page WorkItemsPage(int number)
        {
            var pages = Math.Max(1, (WorkItems.Count + WorkItemsPerPage - 1) / WorkItemsPerPage);
            number = Math.Clamp(number, 1, pages);
            var content = new List<Element>
            {
                new Element("P", "Please find below your work items. They need to be completed in the order specified by your manager."),
                Table(WorkItems.Skip((number - 1) * WorkItemsPerPage).Take(WorkItemsPerPage)),
            };
            if (number < pages) content.Add(new Element("A", "Next") { Action = WorkItemsPath + PageQuery + (number + 1) });
            return MakePage("Work Items", number == 1 ? WorkItemsPath : WorkItemsPath + PageQuery + number, true, null, content.ToArray());
        }

        private static Page SearchPage() => MakePage("Search", "/invoices/search", true, null,
            new Element("P", "You may search based on the Vendor's TaxID OR based on the Invoice Number."),
            new Element("LABEL", "Vendor TaxID:"),
            new Element("INPUT") { Type = "text", Id = "vendorTaxID" },
            new Element("BUTTON", "Search") { Type = "button", Id = "buttonSearch", Action = Search },
            new Element("BUTTON", "Display All Invoices") { Type = "button", Id = "buttonShowAll", Action = ShowAll });

        private Page VendorResults(string taxId)
        {
            taxId = (taxId ?? "").Trim();
            var rows = Invoices.Where(r => string.Equals(Field(r, "Vendor Tax ID").Trim(), taxId, StringComparison.OrdinalIgnoreCase)).ToList();
            return ResultsPage(rows, VendorSearchPath + Uri.EscapeDataString(taxId));
        }

        private static Page ResultsPage(IEnumerable<Dictionary<string, string>> invoices, string path)
        {
            var rows = invoices.ToList();
            return rows.Count == 0
                ? MakePage("Search Results", path, true, null, new Element("P", "No invoices based on your criteria could be found."))
                : MakePage("Search Results", path, true, null, Table(rows));
        }

        private static Page ResetPage(string alert) => MakePage("Reset Test Data", "/reset-test-data", true, alert,
            new Element("H3", "Are you sure you want to Reset your Test Data?"),
            new Element("BUTTON", "Reset Test Data") { Type = "button", Id = "buttonRTD", Action = Reset });

        /// <summary>A header row of TH from the first row's keys, then one row of TD per item.</summary>
        private static Element Table(IEnumerable<Dictionary<string, string>> items)
        {
            var rows = items.ToList();
            var table = new Element("TABLE");
            if (rows.Count == 0) return table;
            var columns = rows[0].Keys.ToList();
            table.Add(new Element("TR").Add(columns.Select(c => new Element("TH", c)).ToArray()));
            foreach (var row in rows)
                table.Add(new Element("TR").Add(columns.Select(c => new Element("TD", Field(row, c))).ToArray()));
            return table;
        }
    }
}
