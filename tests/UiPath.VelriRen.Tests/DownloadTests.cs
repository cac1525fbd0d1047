/*
 * Signs in, runs the download workflows through the test host and checks the DataTable each one
 * hands back in the run's Values under its output name. Arguments after a workflow path are
 * Name=Value inputs, and "--" starts the next workflow in the same run, so several paths run in
 * order on one browser. Some tests first change the signed-in site's lists through Browser.Site
 * and then continue with Run.After, which hands the earlier run's Values, browser included, to the
 * next run.
 */
using System;
using System.Data;
using System.Linq;
using Xunit;

namespace UiPath.VelriRen.Tests
{
    public class DownloadTests
    {
        /// <summary>
        /// Turns every cell into text with Convert.ToString, so the rows compare against plain
        /// string arrays, one array per row in table order.
        /// </summary>
        private static string[][] Rows(DataTable table) =>
            table.Rows.Cast<DataRow>().Select(r => r.ItemArray.Select(Convert.ToString).ToArray()).ToArray();

        /// <summary>
        /// Puts the login workflow and its trailing "--" in front of the given arguments, so they
        /// run after sign-in in the same host run, and fails the test at once if the run threw.
        /// </summary>
        private static Run SignedIn(params string[] args) => Run.Of(Run.Login.Concat(args).ToArray()).Succeeded();

        [Fact]
        public void DownloadAllWorkItemsHandsBackEveryWorkItem()
        {
            var table = (DataTable)SignedIn("Work items\\Download all work items.xaml").Values["ExtractedWorkItems"];

            Assert.Equal(new[] { "WIID", "Description", "Type", "Status", "Date" }, table.Columns.Cast<DataColumn>().Select(c => c.ColumnName));
            // The expected table holds the two work items in the site's list order; the comma in
            // the second description must stay inside its one cell.
            Assert.Equal(new[] { new[] { "7001", "Check invoice", "WI4", "Open", "2025-01-02" }, new[] { "7002", "Call vendor, then close", "WI5", "Done", "2025-01-03" } }, Rows(table));
        }

        [Fact]
        public void DownloadAllWorkItemsReadsEveryPageOfALongList()
        {
            var signedIn = Run.Of(Run.Login).Succeeded();
            var items = signedIn.Browser.Site.WorkItems;
            // Adds ten items, 7003 through 7012, so the list holds twelve instead of the two the
            // other tests see.
            for (var id = 7003; id <= 7012; id++)
                items.Add(new() { ["WIID"] = id.ToString(), ["Description"] = "Review", ["Type"] = "WI1", ["Status"] = "Open", ["Date"] = "2025-01-04" });

            var run = Run.After(signedIn, "Work items\\Download all work items.xaml").Succeeded();

            // Enumerable.Range(7001, 12) gives 7001 to 7012: every id must come back, in order, so
            // items beyond the first page of the list are read too.
            Assert.Equal(Enumerable.Range(7001, 12).Select(id => id.ToString()), Rows((DataTable)run.Values["ExtractedWorkItems"]).Select(r => r[0]));
        }

        [Fact]
        public void DownloadAllInvoicesHandsBackEveryInvoice()
        {
            var table = (DataTable)SignedIn("Invoices\\Download all invoices.xaml").Values["ExtractedInvoices"];

            Assert.Equal(new[] { "Invoice Number", "Vendor Tax ID", "Invoice Item", "Total", "Date" }, table.Columns.Cast<DataColumn>().Select(c => c.ColumnName));
            Assert.Equal(new[] { "A-1", "A-2", "A-3" }, Rows(table).Select(r => r[0]));
        }

        [Fact]
        public void DownloadAllInvoicesFailsWhenTheResultsHoldNoTable()
        {
            var signedIn = Run.Of(Run.Login).Succeeded();
            // With no invoices left the results show no table, and the workflow's table extraction
            // throws.
            signedIn.Browser.Site.Invoices.Clear();

            var run = Run.After(signedIn, "Invoices\\Download all invoices.xaml");

            // The error's message starts with the extraction step's name, and the end line is
            // never logged because the failure stops the workflow.
            Assert.StartsWith("Extract Table Data", run.Error?.Message);
            Assert.DoesNotContain("End downloading all invoices", run.Lines);
        }

        [Fact]
        public void DownloadInvoicesByVendorTaxIdHandsBackThatVendorsInvoicesOnly()
        {
            // Kept so the end of the test can check that the run leaves the process's current
            // directory where it found it.
            var before = Environment.CurrentDirectory;
            // After a download of all invoices, whose table must not carry over into this one.
            var run = SignedIn("Invoices\\Download all invoices.xaml", "--", "Invoices\\Download invoices by vendor tax ID.xaml", "VendorTaxID=DE111");

            // Of the three invoices, only A-1 and A-3 belong to vendor DE111.
            Assert.Equal(new[] { "A-1", "A-3" }, Rows((DataTable)run.Values["ExtractedInvoices"]).Select(r => r[0]));
            Assert.Contains("Start downloading all invoices by vendor tax ID: DE111", run.Lines);
            // The end line comes last: nothing is logged after the filtered download finishes.
            Assert.Equal("End downloading all invoices by vendor tax ID: DE111", run.Lines.Last());
            Assert.Equal(before, Environment.CurrentDirectory);
        }

        [Fact]
        public void DownloadInvoicesByVendorTaxIdWithoutInvoicesHandsBackAnEmptyTable()
        {
            // A tax ID that no invoice has is not an error: the run succeeds, logs that nothing
            // was found and hands back a table with no rows.
            var run = SignedIn("Invoices\\Download invoices by vendor tax ID.xaml", "VendorTaxID=XX9");

            Assert.Contains("No invoices found for: XX9", run.Lines);
            Assert.Equal(0, ((DataTable)run.Values["ExtractedInvoices"]).Rows.Count);
        }

        [Fact]
        public void ResetTestDataPutsTheSitesDataBack()
        {
            var signedIn = Run.Of(Run.Login).Succeeded();
            // Empties the work items and drops the first invoice, so the reset has something to
            // put back.
            signedIn.Browser.Site.WorkItems.Clear();
            signedIn.Browser.Site.Invoices.RemoveAt(0);

            // The reset runs first; the two downloads after it in the same run then read the
            // site's restored lists.
            var run = Run.After(signedIn, "User Options\\Reset test data.xaml", "--", "Work items\\Download all work items.xaml", "--", "Invoices\\Download all invoices.xaml").Succeeded();

            Assert.Contains("Data reset successfully", run.Lines);
            Assert.Contains("End resetting test data", run.Lines);
            // No dialog is left open once the reset is done.
            Assert.Null(run.Browser.Dialog);
            // Two work items and three invoices, the same counts the other tests find on the
            // unchanged site.
            Assert.Equal(2, ((DataTable)run.Values["ExtractedWorkItems"]).Rows.Count);
            Assert.Equal(3, ((DataTable)run.Values["ExtractedInvoices"]).Rows.Count);
        }
    }
}
