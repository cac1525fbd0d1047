/*
 * Checks that the generated path-to-activity map turns each workflow's relative path into a new
 * instance of its workflow type, and that a host run stops with an error on a path the map does
 * not know. Paths use backslashes and keep their spaces, while the types use underscores for the
 * spaces and one namespace per folder.
 */
using Xunit;
using Map = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083;

namespace UiPath.VelriRen.Tests
{
    public class MapFilePathToActivityTests
    {
        /// <summary>
        /// Every workflow path the map is tested against, one row each, with the type it must give.
        /// </summary>
        [Theory]
        [InlineData("Login Acme.xaml", typeof(UiPath_VelriRen.Login_Acme))]
        [InlineData("Logout Acme.xaml", typeof(UiPath_VelriRen.Logout_Acme))]
        [InlineData(@"General\Check browser exists.xaml", typeof(UiPath_VelriRen.General.Check_browser_exists))]
        [InlineData(@"Invoices\Download all invoices.xaml", typeof(UiPath_VelriRen.Invoices.Download_all_invoices))]
        [InlineData(@"Invoices\Download invoices by vendor tax ID.xaml", typeof(UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID))]
        [InlineData(@"Navigation\Navigate to home page.xaml", typeof(UiPath_VelriRen.Navigation.Navigate_to_home_page))]
        [InlineData(@"Navigation\Navigate to reset test data.xaml", typeof(UiPath_VelriRen.Navigation.Navigate_to_reset_test_data))]
        [InlineData(@"Navigation\Navigate to search for invoice.xaml", typeof(UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice))]
        [InlineData(@"Navigation\Navigate to work items.xaml", typeof(UiPath_VelriRen.Navigation.Navigate_to_work_items))]
        [InlineData(@"Tests\Test.xaml", typeof(UiPath_VelriRen.Tests.Test))]
        [InlineData(@"User Options\Reset test data.xaml", typeof(UiPath_VelriRen.User_Options.Reset_test_data))]
        [InlineData(@"Work items\Download all work items.xaml", typeof(UiPath_VelriRen.Work_items.Download_all_work_items))]
        public void MapsEachPathToANewWorkflow(string path, System.Type type)
        {
            var first = Map.MapFilePathToActivity(path);

            Assert.IsType(type, first);
            // A second call for the same path gives another object, so each lookup builds the
            // workflow anew.
            Assert.NotSame(first, Map.MapFilePathToActivity(path));
        }

        [Fact]
        public void TheHostRefusesAnUnknownPath()
        {
            // The same path with a forward slash is not a known key, and the run fails with that
            // path quoted in its message.
            Run.Of("General/Check browser exists.xaml").Failed("Unknown workflow path: General/Check browser exists.xaml");
        }
    }
}
