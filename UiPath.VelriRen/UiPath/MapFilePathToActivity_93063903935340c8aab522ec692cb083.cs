/*
 * Turns a workflow file's relative path into a newly constructed activity object for that workflow
 * by checking the path against a fixed list of known paths in turn, and returns null when none
 * match.
 */
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        /// <summary>
        /// Each call builds a new activity, so callers never share an instance. The == comparison
        /// is ordinal and case-sensitive, so "login acme.xaml" or a path with a leading ".\" does
        /// not match.
        /// </summary>
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // A null relativePath compares unequal to every literal without throwing, so it falls
            // through to the final null return.
            if (relativePath == "Login Acme.xaml")
            {
                return new global::UiPath_VelriRen.Login_Acme();
            }

            if (relativePath == "Logout Acme.xaml")
            {
                return new global::UiPath_VelriRen.Logout_Acme();
            }

            // Paths in subfolders need a single backslash separator. A forward-slash form such as
            // General/Check browser exists.xaml is not recognised.
            if (relativePath == @"General\Check browser exists.xaml")
            {
                return new global::UiPath_VelriRen.General.Check_browser_exists();
            }

            if (relativePath == @"Invoices\Download all invoices.xaml")
            {
                return new global::UiPath_VelriRen.Invoices.Download_all_invoices();
            }

            if (relativePath == @"Invoices\Download invoices by vendor tax ID.xaml")
            {
                return new global::UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID();
            }

            if (relativePath == @"Navigation\Navigate to home page.xaml")
            {
                return new global::UiPath_VelriRen.Navigation.Navigate_to_home_page();
            }

            if (relativePath == @"Navigation\Navigate to reset test data.xaml")
            {
                return new global::UiPath_VelriRen.Navigation.Navigate_to_reset_test_data();
            }

            if (relativePath == @"Navigation\Navigate to search for invoice.xaml")
            {
                return new global::UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice();
            }

            if (relativePath == @"Navigation\Navigate to work items.xaml")
            {
                return new global::UiPath_VelriRen.Navigation.Navigate_to_work_items();
            }

            if (relativePath == @"Tests\Test.xaml")
            {
                return new global::UiPath_VelriRen.Tests.Test();
            }

            if (relativePath == @"User Options\Reset test data.xaml")
            {
                return new global::UiPath_VelriRen.User_Options.Reset_test_data();
            }

            if (relativePath == @"Work items\Download all work items.xaml")
            {
                return new global::UiPath_VelriRen.Work_items.Download_all_work_items();
            }

            // Reached for any unlisted path, including an empty string. The caller gets null
            // rather than an exception.
            return null;
        }
    }
}
