// Stand-in for the UI automation activities: Use Application/Browser, Click, Type Into, Check App State, Extract Table Data.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Security;
using System.Text.RegularExpressions;
using AcmeSite;
using UiPath.Core;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.ExtractData;

namespace UiPath.UIAutomationNext.Activities
{
    /// <summary>Use Application/Browser: opens or attaches the window, then runs Body with the window shown to the activities inside.</summary>
    public sealed class NApplicationCard : CodeActivity
    {
        public TargetApp TargetApp { get; set; }
        public ActivityAction<object> Body { get; set; }
        public InArgument<UiElement> InUiElement { get; set; }
        public OutArgument<UiElement> OutUiElement { get; set; }
        public InArgument<double> Timeout { get; set; }
        public InArgument<bool> ContinueOnError { get; set; }
        public NInteractionMode InteractionMode { get; set; }
        public NAppAttachMode AttachMode { get; set; }
        public InArgument<NAppOpenMode> OpenMode { get; set; }
        public object CloseMode { get; set; }
        public NWindowResize WindowResize { get; set; }
        public object UserDataFolderMode { get; set; }
        public InArgument<string> UserDataFolderPath { get; set; }
        public InArgument<bool> IsIncognito { get; set; }
        public object WebDriverMode { get; set; }
        public object OCREngine { get; set; }
        public NApplicationCardVersion Version { get; set; }
        public string ScopeGuid { get; set; }
        public InArgument<string> ConnectionId { get; set; }
        public InArgument<string> ConnectionName { get; set; }
        public bool IsAuthenticationRequired { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var url = TargetApp == null ? null : context.GetValue(TargetApp.Url);
            var window = Ui.OpenWindow(context.GetValue(InUiElement), url, DisplayName);
            if (WindowResize == NWindowResize.Maximize) window.Maximized = true;
            context.SetValue(OutUiElement, window);
            context.Properties.Add(Ui.WindowProperty, window);
            // OpenMode and CloseMode are never read, so the window is not closed when the card
            // ends, unlike UiPath's Use Application/Browser, which closes it according to
            // CloseMode.
            if (Body != null) context.ScheduleAction(Body, null);
        }
    }

    /// <summary>What the activities acting on one target share.</summary>
    public abstract class NTargetActivity : CodeActivity
    {
        public TargetAnchorable Target { get; set; }
        public InArgument<double> Timeout { get; set; }
        public InArgument<double> DelayBefore { get; set; }
        public InArgument<double> DelayAfter { get; set; }
        /// <summary>When true, a missing target is passed over silently.</summary>
        public InArgument<bool> ContinueOnError { get; set; }
        public InArgument<UiElement> InUiElement { get; set; }
        public OutArgument<UiElement> OutUiElement { get; set; }
        public NChildInteractionMode InteractionMode { get; set; }
        public string ScopeIdentifier { get; set; }
        public bool? InScope { get; set; }
        public NActivityVersion Version { get; set; }

        private protected BrowserWindow Window(CodeActivityContext context) => Ui.WindowOf(context, InUiElement, DisplayName);

        private protected Element Require(CodeActivityContext context, BrowserWindow window) =>
            Ui.Require(context, window, Target, DisplayName, context.GetValue(Timeout), context.GetValue(ContinueOnError));
    }

    /// <summary>Click: clicks the target element.</summary>
    public sealed class NClick : NTargetActivity
    {
        public InArgument<NKeyModifiers> KeyModifiers { get; set; }
        public InArgument<NClickType> ClickType { get; set; }
        public InArgument<NMouseButton> MouseButton { get; set; }
        public InArgument<bool> ActivateBefore { get; set; }
        public InArgument<bool> AlterIfDisabled { get; set; }
        public object CursorMotionType { get; set; }
        public object VerifyOptions { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var window = Window(context);
            // KeyModifiers, ClickType, MouseButton, DelayBefore and DelayAfter are not passed on,
            // so every click is a plain single left click with no delays, while UiPath's Click
            // honours them.
            Ui.Click(context, window, Target, DisplayName, context.GetValue(Timeout), context.GetValue(ContinueOnError));
        }
    }

    /// <summary>Type Into: empties the field unless EmptyFieldMode is None, then types Text (or SecureText).</summary>
    public sealed class NTypeInto : NTargetActivity
    {
        public InArgument<string> Text { get; set; }
        public InArgument<SecureString> SecureText { get; set; }
        public InArgument<NEmptyFieldMode> EmptyFieldMode { get; set; }
        public bool IsPassword { get; set; }
        public InArgument<bool> ActivateBefore { get; set; }
        public InArgument<int> DelayBetweenKeys { get; set; }
        public InArgument<bool> DeselectAfter { get; set; }
        public InArgument<bool> AlterIfDisabled { get; set; }
        public object ClickBeforeMode { get; set; }
        public object VerifyOptions { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var window = Window(context);
            var text = context.GetValue(Text);
            if (text == null)
            {
                var secure = context.GetValue(SecureText);
                text = secure == null ? "" : new NetworkCredential("", secure).Password;
            }
            // Every mode other than None clears the field the same way and DelayBetweenKeys is
            // never read; UiPath's Type Into clears single-line and multi-line fields differently
            // and waits between keys.
            var emptyFirst = context.GetValue(EmptyFieldMode) != NEmptyFieldMode.None;
            Ui.TypeInto(context, window, Target, DisplayName, context.GetValue(Timeout), context.GetValue(ContinueOnError), text, emptyFirst);
        }
    }

    /// <summary>Check App State: reports whether the target is there and runs the matching branch.</summary>
    public sealed class NCheckState : NTargetActivity
    {
        public NCheckStateMode Mode { get; set; }
        public bool CheckVisibility { get; set; }
        public Activity IfExists { get; set; }
        public Activity IfNotExists { get; set; }
        public bool EnableIfExists { get; set; } = true;
        public bool EnableIfNotExists { get; set; } = true;
        public OutArgument<bool> Exists { get; set; }
        public OutArgument<bool> Result { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            // Neither Timeout nor Mode reaches Ui.Check, so it answers at once instead of waiting
            // up to the timeout for the target to appear or vanish as UiPath's Check App State
            // does.
            var found = Ui.Check(context, Window(context), Target);
            context.SetValue(Exists, found);
            context.SetValue(Result, found);
            if (found && EnableIfExists) context.ScheduleActivity(IfExists);
            if (!found && EnableIfNotExists) context.ScheduleActivity(IfNotExists);
        }
    }

    /// <summary>Extract Table Data: reads the target TABLE (header row as columns), following NextLink while it changes the page.</summary>
    public sealed class NExtractData : NTargetActivity
    {
        private static readonly Regex ColumnPattern = new Regex(@"<column\b[^>]*?\bname\s*=\s*(?:'([^']*)'|""([^""]*)"")", RegexOptions.IgnoreCase);

        public InOutArgument<System.Data.DataTable> DataTable { get; set; }
        public InArgument<string> ExtractMetadata { get; set; }
        public InArgument<string> ExtractDataSettings { get; set; }
        public LimitType LimitExtractionTo { get; set; }
        public InArgument<int> MaximumResults { get; set; }
        public TargetAnchorable NextLink { get; set; }
        public InArgument<double> DelayBetweenPages { get; set; }
        public bool AppendResults { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var window = Window(context);
            var table = Require(context, window);
            if (table == null) return;
            var wanted = ColumnPattern.Matches(context.GetValue(ExtractMetadata) ?? "")
                .Select(m => WebUtility.HtmlDecode(m.Groups[1].Success ? m.Groups[1].Value : m.Groups[2].Value)).ToList();
            var max = context.GetValue(MaximumResults);
            System.Data.DataTable result = null;
            var added = 0;
            // DelayBetweenPages and LimitExtractionTo are never read, so pages follow one another
            // with no wait, while UiPath's Extract Table Data waits DelayBetweenPages between
            // them.
            for (var pages = 0; pages < 1000; pages++)
            {
                var (header, rows) = Read(table);
                if (result == null)
                {
                    var names = wanted.Count > 0 ? wanted : header;
                    var existing = AppendResults ? context.GetValue(DataTable) : null;
                    result = existing != null && SameColumns(existing, names) ? existing : NewTable(names);
                }
                foreach (var row in rows)
                {
                    if (max > 0 && added >= max) break;
                    result.Rows.Add(result.Columns.Cast<System.Data.DataColumn>()
                        .Select(c => header.FindIndex(h => string.Equals(h, c.ColumnName, StringComparison.OrdinalIgnoreCase)))
                        .Select(i => (object)(i >= 0 && i < row.Count ? row[i] : "")).ToArray());
                    added++;
                }
                if ((max > 0 && added >= max) || NextLink == null) break;
                var link = Ui.Find(context, window, NextLink);
                if (link == null) break;
                var before = window.Page;
                window.Click(link);
                if (ReferenceEquals(before, window.Page)) break;
                table = Ui.Find(context, window, Target);
                if (table == null) break;
            }
            context.SetValue(DataTable, result);
        }

        /// <summary>The header (TH texts of the first all-TH row) and the rows of cell texts.</summary>
        private static (List<string> header, List<List<string>> rows) Read(Element table)
        {
            var trs = table.DescendantsAndSelf().Where(e => e.Tag == "TR").ToList();
            var headerRow = trs.FirstOrDefault(tr => tr.Children.Count > 0 && tr.Children.All(c => c.Tag == "TH"));
            var rows = trs.Where(tr => tr != headerRow && tr.Children.Any(c => c.Tag == "TD"))
                .Select(tr => tr.Children.Where(c => c.Tag == "TD" || c.Tag == "TH").Select(InnerText).ToList()).ToList();
            var header = headerRow?.Children.Select(InnerText).ToList()
                ?? Enumerable.Range(1, rows.Count == 0 ? 0 : rows.Max(r => r.Count)).Select(i => "Column" + i).ToList();
            return (header, rows);
        }

        private static string InnerText(Element e) =>
            e.Text.Length > 0 || e.Children.Count == 0 ? e.Text : string.Join(" ", e.Children.Select(InnerText).Where(t => t.Length > 0));

        private static bool SameColumns(System.Data.DataTable table, List<string> names) =>
            table.Columns.Count == names.Count
            && names.Select((n, i) => string.Equals(table.Columns[i].ColumnName, n, StringComparison.OrdinalIgnoreCase)).All(x => x);

        private static System.Data.DataTable NewTable(List<string> names)
        {
            var table = new System.Data.DataTable();
            foreach (var name in names)
            {
                var unique = name.Length == 0 ? "Column" + (table.Columns.Count + 1) : name;
                for (var n = 2; table.Columns.Contains(unique); n++) unique = name + n;
                table.Columns.Add(unique, typeof(string));
            }
            return table;
        }
    }
}
