/*
 * Covers the sign-in workflows: opening or reusing the browser, logging in, logging out, and the
 * Tests\Test workflow that logs in with fixed values. Run.Of starts with no earlier values, so
 * Check browser exists creates the browser; Run.After hands the first run's Values on, and
 * Assert.Same checks that the same browser object is used. Results are read from the log lines,
 * the page title, the window's Maximized flag and the page's first H1 heading.
 */
using System.Linq;
using Xunit;

namespace UiPath.VelriRen.Tests
{
    public class SignInTests
    {
        [Fact]
        public void CheckBrowserExistsOpensTheLogInPageMaximized()
        {
            var run = Run.Of("General\\Check browser exists.xaml", "ShouldMaximize=True").Succeeded();

            // Run on its own, the workflow logs exactly these three lines: with no browser handed
            // in, it creates one.
            Assert.Equal(new[] { "Start check if the browser already exists", "Create browser", "End check if the browser already exists" }, run.Lines);
            Assert.Equal("ACME System 1 - Log In", run.Browser.Page.Title);
            Assert.True(run.Browser.Maximized);
        }

        [Fact]
        public void CheckBrowserExistsLeavesTheWindowAsItIsWhenNotToMaximize()
        {
            var run = Run.Of("General\\Check browser exists.xaml", "ShouldMaximize=False").Succeeded();

            Assert.Contains("Do not maximize browser", run.Lines);
            Assert.False(run.Browser.Maximized);
        }

        [Fact]
        public void CheckBrowserExistsKeepsTheBrowserOfAnEarlierWorkflow()
        {
            var first = Run.Of("General\\Check browser exists.xaml", "ShouldMaximize=False").Succeeded();
            // The second run gets the first run's browser through its Values.
            var second = Run.After(first, "General\\Check browser exists.xaml", "ShouldMaximize=True").Succeeded();

            Assert.Equal(new[] { "Start check if the browser already exists", "Browser already exists", "End check if the browser already exists" }, second.Lines);
            Assert.Same(first.Browser, second.Browser);
            // ShouldMaximize=True is not applied to a browser that already exists, so the window
            // stays as the first run left it.
            Assert.False(second.Browser.Maximized);
        }

        [Fact]
        public void LoginAcmeSignsInTheUserAndHandsTheBrowserOn()
        {
            var run = Run.Of(Run.Login).Succeeded();

            // Lines that mention the browser come from the browser check and are dropped, leaving
            // the login's own steps.
            Assert.Equal(new[] { "Start logging into ACME", "Not already logged in", "Logged in successfully", "End logging into ACME" },
                run.Lines.Where(l => !l.Contains("browser")));
            Assert.Equal("Welcome, Ana Pop to System 1.", run.Heading);
        }

        [Fact]
        public void LoginAcmeWithAWrongPasswordFails()
        {
            var run = Run.Of("Login Acme.xaml", "Username=ana@example.com", "Password=wrong").Failed("Could not log in successfully");

            // The failure is logged as the last line, with the same text as the thrown message.
            Assert.Equal("Could not log in successfully", run.Lines.Last());
        }

        [Fact]
        public void LoginAcmeTakesItsDefaultsWhereNothingIsGiven()
        {
            // The defaults: user@example.com with the password its root answers, on the site's default data.
            Run.Of(new[] { "Login Acme.xaml" }, data: null).Succeeded();
        }

        [Fact]
        public void LoginAcmeLogsOutTheSignedInUserFirst()
        {
            var first = Run.Of(Run.Login).Succeeded();
            var second = Run.After(first, "Login Acme.xaml", "Username=dan@example.com", "Password=pa55").Succeeded();

            Assert.Contains("Logged out successfully", second.Lines);
            Assert.Same(first.Browser, second.Browser);
            Assert.Equal("Welcome, Dan Ilie to System 1.", second.Heading);
        }

        [Fact]
        public void LogoutAcmeShowsTheLogInPage()
        {
            // Run.Login ends with "--", so appending the path runs the logout right after the
            // sign-in.
            var run = Run.Of(Run.Login.Append("Logout Acme.xaml").ToArray()).Succeeded();

            Assert.Equal(new[] { "Start logging out of ACME", "Logged out successfully", "End logging out of ACME" }, run.Lines.TakeLast(3));
            Assert.Equal("ACME System 1 - Log In", run.Browser.Page.Title);
        }

        [Fact]
        public void LogoutAcmeFailsWhenNobodyIsSignedIn()
        {
            // Only the browser check runs before, so the log-in page is showing and there is
            // nobody to log out.
            Run.Of("General\\Check browser exists.xaml", "--", "Logout Acme.xaml").Failed("Could not log out successfully");
        }

        [Fact]
        public void TestSignsInWithTheLiteralsItHolds()
        {
            // Takes no arguments; on the tests' data file its fixed values sign in.
            var run = Run.Of("Tests\\Test.xaml").Succeeded();

            Assert.Contains("Logged in successfully", run.Lines);
        }

        [Fact]
        public void TestFailsWithoutASiteUserMatchingItsLiterals()
        {
            // On the site's default data the same fixed values match no user, so the log in fails.
            Run.Of(new[] { "Tests\\Test.xaml" }, data: null).Failed("Could not log in successfully");
        }
    }
}
