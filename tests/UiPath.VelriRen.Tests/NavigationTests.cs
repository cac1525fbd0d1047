/*
 * Runs each navigation workflow after sign-in in one host run and checks its log lines and the
 * title of the page the browser ends on. The last test opens a browser without signing in and
 * shows that a navigation then fails with the home page's error before reaching its target.
 */
using System.Linq;
using Xunit;

namespace UiPath.VelriRen.Tests
{
    public class NavigationTests
    {
        private static Run SignedIn(params string[] args) => Run.Of(Run.Login.Concat(args).ToArray()).Succeeded();

        [Fact]
        public void NavigateToHomePageShowsTheDashboardFromAnySignedInPage()
        {
            // Starts from the search page, so reaching the dashboard means leaving another
            // signed-in page.
            var run = SignedIn("Navigation\\Navigate to search for invoice.xaml", "--", "Navigation\\Navigate to home page.xaml");

            // TakeLast(3) leaves out the lines of the sign-in and of the first navigation.
            Assert.Equal(new[] { "Start navigating to Home", "Navigated to Home successfully", "End navigating to Home" }, run.Lines.TakeLast(3));
            Assert.Equal("ACME System 1 - Dashboard", run.Browser.Page.Title);
        }

        [Fact]
        public void NavigateToWorkItemsShowsTheWorkItems()
        {
            var run = SignedIn("Navigation\\Navigate to work items.xaml");

            Assert.Contains("Navigated successfully to work items", run.Lines);
            Assert.Equal("ACME System 1 - Work Items", run.Browser.Page.Title);
        }

        [Fact]
        public void NavigateToSearchForInvoiceShowsTheSearch()
        {
            var run = SignedIn("Navigation\\Navigate to search for invoice.xaml");

            Assert.Contains("Navigated successfully to search for invoices", run.Lines);
            Assert.Equal("ACME System 1 - Search", run.Browser.Page.Title);
        }

        [Fact]
        public void NavigateToResetTestDataShowsTheResetPage()
        {
            var run = SignedIn("Navigation\\Navigate to reset test data.xaml");

            Assert.Contains("Navigating successfully to reset test data", run.Lines);
            Assert.Equal("ACME System 1 - Reset Test Data", run.Browser.Page.Title);
        }

        [Fact]
        public void NavigationFailsAtTheHomePageWhenNobodyIsSignedIn()
        {
            // Every navigation goes through the home page first.
            var run = Run.Of("General\\Check browser exists.xaml", "--", "Navigation\\Navigate to work items.xaml", "TimeoutDesired=1")
                .Failed("Could not navigate to home");

            // The log line says Home with a capital and adds "successfully", while the thrown
            // message is the shorter "Could not navigate to home".
            Assert.Contains("Could not navigate to Home successfully", run.Lines);
            // The work-items navigation stops at that failure and never logs its end line.
            Assert.DoesNotContain("End navigating to work items", run.Lines);
        }
    }
}
