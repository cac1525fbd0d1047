/*
 * Builds a UiPath workflow activity that searches a web page for invoices by vendor tax ID and
 * returns the rows it finds as a DataTable. The constructor registers the namespaces and
 * assemblies that the Visual Basic expression strings need, then sets GetImplementation as the
 * delegate the workflow runtime calls to build the activity tree. That tree logs a start message
 * and invokes a navigation workflow with the shared Browser and timeout. Inside a Use Application
 * card it then types the tax ID, clicks Search and checks for a "no invoices" paragraph, which
 * leads either to an empty output table or to extracting the results table. Every node is recorded
 * in IdRefDictionary through Init, and the whole tree can be wrapped so it runs with the library's
 * folder as the current directory.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Reflection;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.CV;
using UiPath.UIAutomationNext.Models.ExtractData;

namespace UiPath_VelriRen.Invoices
{
    /// <summary>
    /// These attributes set how the activity is listed in the designer: its category, display name
    /// and description. The description string is passed as it stands.
    /// </summary>
    [Browsable(true)]
    [Category("UiPath.VelriRen.Invoices")]
    [DisplayName("Download invoices by vendor tax ID")]
    [Description("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Download_invoices_by_vendor_tax_ID : System.Activities.Activity
    {
        /// <summary>
        /// This is Visual Basic text evaluated at run time, not a number. It turns the int argument
        /// TimeoutDesired into the double that every Timeout below takes: 30 becomes 30.0. The
        /// check-state step uses its own doubled form instead.
        /// </summary>
        private const string TimeoutExpression = "Convert.ToDouble(TimeoutDesired)";
        /// <summary>
        /// Scope selectors match the browser window by its title. Targets on the search form use
        /// this scope and the result targets use the next one, so each element is only looked for
        /// on the page it belongs to.
        /// </summary>
        private const string SearchPageScope = "<html title='ACME System 1 - Search' />";
        private const string ResultsPageScope = "<html title='ACME System 1 - Search Results' />";
        /// <summary>
        /// Only the tax ID input and the Search button record this URL. The results table records
        /// none.
        /// </summary>
        private const string SearchPageUrl = "https://acme-test.uipath.com/invoices/search";

        /// <summary>
        /// Feeds each Timeout through TimeoutExpression and the doubled check-state timeout. It is
        /// also passed on by value to the navigation workflow.
        /// </summary>
        [Category("Input")]
        [RequiredArgument]
        public InArgument<int> TimeoutDesired { get; set; }

        /// <summary>
        /// Read by the Type Into step and by all three log messages. An empty value is typed as
        /// empty text.
        /// </summary>
        [Category("Input")]
        [RequiredArgument]
        public InArgument<string> VendorTaxID { get; set; }

        /// <summary>
        /// Written by only one of the two branches: the no-invoices branch replaces it with a new
        /// empty table. The extraction branch binds it in/out and appends the extracted rows.
        /// </summary>
        [Category("Output")]
        [RequiredArgument]
        public OutArgument<DataTable> ExtractedInvoices { get; set; }

        /// <summary>
        /// Bound by reference twice. The navigation workflow receives it in/out, then the Use
        /// Application card reads it as InUiElement and writes it back through OutUiElement. The
        /// caller therefore ends up with the element as the card last left it.
        /// </summary>
        [Category("Input/Output")]
        [RequiredArgument]
        public InOutArgument<UiElement> Browser { get; set; }

        /// <summary>
        /// Only configures the activity. No activity nodes are built here, because the tree is
        /// created later by GetImplementation.
        /// </summary>
        public Download_invoices_by_vendor_tax_ID()
        {
            // Starts empty. GetImplementation copies it into IdRefDictionary on every build, so
            // these entries form the base of each build's map.
            ConstructorIdRefDictionary = new Dictionary<object, string>();

            TextExpression.SetNamespacesForImplementation(this, new string[]
            {
                "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities",
                "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation",
                "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic",
                "System.Collections.ObjectModel", "System.ComponentModel", "System.Data", "System.Diagnostics",
                "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Runtime.Serialization",
                "System.Security", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "System.Xml.Serialization",
                "UiPath.Core", "UiPath.Core.Activities", "UiPath.Platform.ObjectLibrary", "UiPath.Shared.Activities",
                "UiPath.UIAutomationNext.Activities", "UiPath.UIAutomationNext.Contracts", "UiPath.UIAutomationNext.Enums"
            });

            // Simple assembly names only, with no version or key. Each one becomes an
            // AssemblyReference in the loop below.
            var referencedAssemblies = new string[]
            {
                "Microsoft.Bcl.AsyncInterfaces", "Microsoft.VisualBasic", "mscorlib", "PresentationCore",
                "PresentationFramework", "System", "System.Activities", "System.Collections", "System.ComponentModel",
                "System.ComponentModel.Primitives", "System.ComponentModel.TypeConverter", "System.Core", "System.Data",
                "System.Data.Common", "System.Data.DataSetExtensions", "System.Drawing", "System.Linq", "System.Memory",
                "System.ObjectModel", "System.Private.CoreLib", "System.Runtime.Serialization", "System.ServiceModel",
                "System.ValueTuple", "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.OCR.Activities",
                "UiPath.OCR.Activities.Design", "UiPath.Platform", "UiPath.System.Activities",
                "UiPath.System.Activities.Design", "UiPath.UiAutomation.Activities", "UiPath.UIAutomationCore",
                "UiPath.UIAutomationNext", "UiPath.UIAutomationNext.Activities", "UiPath.Workflow", "WindowsBase"
            };
            var references = new List<AssemblyReference>();
            foreach (string assemblyName in referencedAssemblies)
            {
                references.Add(new AssemblyReference { AssemblyName = new AssemblyName(assemblyName) });
            }
            // Attaches the reference list to this activity's implementation, not to the activities
            // that use it.
            TextExpression.SetReferencesForImplementation(this, references);

            // Implementation is a delegate, so the tree is built only when the runtime asks for it
            // and can be built more than once. Each call creates fresh activity objects.
            Implementation = new Func<System.Activities.Activity>(GetImplementation);
            // Registers an instance of Download_invoices_by_vendor_tax_ID_Expressions, given this
            // activity, as the compiled-expression root for the implementation. The Visual Basic
            // strings in the tree are evaluated through that root.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_4c6d94b8025e485.Download_invoices_by_vendor_tax_ID_Expressions(this));
        }

        /// <summary>
        /// Builds the tree from the inside out: targets first, then the UI steps that use them,
        /// then the branch sequences, the browser body and finally the outer sequence. Each
        /// composite is passed through Init before its parent takes it.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A fresh copy on every call keeps entries from an earlier build out of this one. It
            // also leaves the constructor's dictionary unchanged while Init adds to this copy.
            IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);

            // Label next to the vendor tax ID field, used as anchor.
            var vendorTaxIdLabel = new UiPath.UIAutomationNext.Target
            {
                FullSelectorArgument = new InArgument<string>("<webctrl idx='1' tag='LABEL' />"),
                FuzzySelectorArgument = new InArgument<string>("<webctrl type='' tag='LABEL' aaname='Vendor TaxID:' check:text='Vendor TaxID:' />"),
                SearchSteps = TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                TargetType = default(TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAFQAAAAVCAYAAADYb8kIAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAHMSURBVFhH7ZPRkcIwDAWvJ8qgDcqgC6qgDMqgmjDLZZmHUULu4k/vjAfsWLK0Tn6mQVeG0M4MoZ0ZQjszhHbmJfR0Ok2Hw2G63+/zyi/H4/G53ovL5fLMd7vd5pX/YZ5qXK/XedffIC7jdZKDtTVeQk1GoYJc1s7n87yyn15CEy6dsZcloQnzNalvn3y72eY9wAMZ2YD7EO9zYyDX/Z9C/QoYeaE25O/SJSwJzbz5POdZzxah9srLVr1wb0JN4GefCTmQ/zZMQTwHD8lnFlzFMVfO2l7Pz8upyBxCk9ZnXvNYrzIVskVo5voqNBO2my1C2Tn3v5IoxAaX4tjbNgoZa0PGLlEJFdbJweBsyXXJ/uGb0Io3oUokUZvc22zHklDmYFwltD0DMrZqqKIS6rmcp4QUah35drX17BYKJmmTWUD1tqQkyNg2LvdWxRGrnKqhikooccRDK9QXx2HdW4SueYAPoSZl5O21RWXjKQmykDaOmNybMqozzLNG5pBcy7c154p13xahzFkH49PTh9C8PRNLymbImlDwOcNm3As+Y9g07BGatZqHs9tLszZ+l4TmUCZsEjrYxxDamSG0M0NoZ4bQzgyhnRlCuzJND47AzbqpizHAAAAAAElFTkSuQmCC",
                DesignTimeRectangle = new Rectangle(533, 225, 81, 17),
                IsNativeTextCaseSensitive = false,
                ElementType = UIElementType.Text,
                Accuracy = 0.8,
                CvType = default(UIVisionCategoryType),
                FriendlyName = "'Vendor TaxID:'"
            };

            // The tax ID text box. The label target is its only anchor. SearchSteps combines the
            // selector, fuzzy selector and image flags, and the fuzzy selector adds an empty
            // aaname to the id match.
            var vendorTaxIdInput = new TargetAnchorable
            {
                Anchors = new List<ITarget> { vendorTaxIdLabel },
                Visibility = default(NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "60680f466a8937fa5e87568c057a48e5.png",
                ScopeSelectorArgument = new InArgument<string>(SearchPageScope),
                BrowserURL = SearchPageUrl,
                SelectionStrategy = default(SelectorStrategy),
                PositioningType = default(NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(NTargetVersion),
                Guid = "28a7ca11-8619-492b-945c-703ce0fc4ebd",
                FullSelectorArgument = new InArgument<string>("<webctrl tag='INPUT' type='text' id='vendorTaxID' />"),
                FuzzySelectorArgument = new InArgument<string>("<webctrl tag='INPUT' type='text' id='vendorTaxID' aaname='' />"),
                SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                TargetType = default(TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAaEAAAAhCAYAAABwbxSuAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAFJSURBVHhe7di9ivJAGIbh7/yPTRBSpLJRsBAjwaBFVJzlHbLNF7faWd7muuCB/BzAzcy/AgBJRAiANCIEQJqPEZqmqfR9X7bbbdlsNmZmZk222+3KMAxLbT5EaBzH0nVd2e/39fl6vZqZmTXZ4XCoB5zoS1hFKCoVAZrnuTyfTzMzs2aLthyPxxqisIpQ/LjdbuX9fi9fAKCNaMv9fq9Xc2EVofjxeDyWNwBoK05EIgRAitfrJUIA5BAhANKIEABpRAiANCIEQBoRAiCNCAGQRoQASCNCAKQRIQDSiBAAaUQIgDQiBEAaEQIgjQgBkEaEAEgjQgCkESEA0ogQAGlECIA08zz/HKG+78vpdFreAKCty+VSWxNWERrHsXRdV87n8/IFAH4vruGmaaqN+T7srCIUhmGolYrjkpmZWav9f9v2MUIA8PdK+QI6RNab+liHdAAAAABJRU5ErkJggg==",
                DesignTimeRectangle = new Rectangle(533, 246, 413, 29),
                IsNativeTextCaseSensitive = false,
                ElementType = UIElementType.InputBox,
                Accuracy = 0.8,
                CvType = default(UIVisionCategoryType),
                FriendlyName = "'INPUT  vendorTaxID'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/m9zIHTnD2Em0pIqLWJizuQ",
                ContentHash = "K35CrcxG6E23sSRhgOtpXQ"
            };

            // The Search button, with no anchors. Both selectors match on id and tag, and the
            // fuzzy one also checks the visible text.
            var searchButton = new TargetAnchorable
            {
                Visibility = default(NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "bbc449d9435b7104a1b8f50170677845.png",
                ScopeSelectorArgument = new InArgument<string>(SearchPageScope),
                BrowserURL = SearchPageUrl,
                SelectionStrategy = default(SelectorStrategy),
                PositioningType = default(NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(NTargetVersion),
                Guid = "5b6b47da-bb5a-4e65-94cc-b2dcf8643d91",
                FullSelectorArgument = new InArgument<string>("<webctrl id='buttonSearch' tag='BUTTON' />"),
                FuzzySelectorArgument = new InArgument<string>("<webctrl id='buttonSearch' tag='BUTTON' type='button' aaname='Search' check:text='Search' />"),
                SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                TargetType = default(TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAEEAAAAhCAYAAACGA8YfAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAHvSURBVGhD7Zk/S8NQFMX9RP1jwU/gR3ESVISo1EF0duumi0sVWhCtUp1FRAVdVLrXTRB06eJyvSfNkZs0lRSCxuc7cEjy/uXe37tvSabESzwE1QiERvdJZoK2lBf3pbTQdM6zGx3Zat1F2Q4Vg7DZvpfy0oFUgyOp1c+ktn7unJFbSTe40X2Msk5AAKVKcJg62SVXV47DSqdiECpaBa5WQMyaI44GFYOAjtRJDtpDUHsIag9B7SGoc4XwPviIZg81t3uTOi5vQ63rfmpfFucGof86kIfnt69nBAX9BAioEBCg7dNerA2VcdF7iY2hLBwAtLLj2ce17Vi2QdgAyr4zi3ODwCDGBWCB4Ipn3iOxtHGQrS7c8xkAuAbENViBnJPFuUGAEZgVk8GuQ3YslKwcGMlYCLbMITuH1QRxHN81yTHMFYI1g0FwSTgUE0oqKwTb/usQEBhL05q7ysCS/bAtcXiSSrDthagEe5Zh7j6Dtv3sQ6BI2p5zaBwEC8iuARUCAoxErQiAtmIfk4GYJK4cbyHA9h1cAyoMhL9qD0HtIag9BLWHoPYQ1B6C2kP47msz/jzhm3zqRIdcXe2EuVIxCPgrE/6BchWEVsD02kmY4/zOZZR1AgJUb96GlFAuLhq5Le9dRdkONQLhP8pDEJFPJsNSIlE28H4AAAAASUVORK5CYII=",
                DesignTimeRectangle = new Rectangle(533, 376, 61, 29),
                IsNativeTextCaseSensitive = false,
                ElementType = UIElementType.Button,
                Accuracy = 0.8,
                CvType = default(UIVisionCategoryType),
                FriendlyName = "'Search'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/rx0V1tEJqECnXMUgFhf_ZQ",
                ContentHash = "dV_pLMwUDEys0_BeAqgRKA"
            };

            // Only the plain selector step is enabled, and it matches by tag alone. Any table
            // element within the results-page scope can satisfy it, with no fuzzy or image
            // fallback.
            var invoicesTable = new TargetAnchorable
            {
                Visibility = default(NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "ca2f9640f01dbab0145005775e85795f.png",
                ScopeSelectorArgument = new InArgument<string>(ResultsPageScope),
                SelectionStrategy = default(SelectorStrategy),
                PositioningType = default(NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(NTargetVersion),
                Guid = "833cd951-c6c6-488c-aabe-537f38a7edb6",
                FullSelectorArgument = new InArgument<string>("<webctrl tag='TABLE' />"),
                SearchSteps = TargetSearchSteps.Selector,
                TargetType = default(TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                DesignTimeRectangle = new Rectangle(536, 287, 848, 251),
                IsNativeTextCaseSensitive = false,
                ElementType = UIElementType.Table,
                Accuracy = 0.8,
                CvType = default(UIVisionCategoryType),
                FriendlyName = "'TABLE'"
            };

            // Matches a paragraph whose accessible name and text equal the full "No invoices…"
            // sentence. Whether this element is found decides which branch checkNoInvoices runs.
            var noInvoicesMessage = new TargetAnchorable
            {
                Visibility = default(NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "9312cd97805134c464063ac59b6326a0.png",
                ScopeSelectorArgument = new InArgument<string>(ResultsPageScope),
                BrowserURL = "https://acme-test.uipath.com/invoices/search-by-vendor/dfgfgrg",
                SelectionStrategy = default(SelectorStrategy),
                PositioningType = default(NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(NTargetVersion),
                Guid = "8276f356-0f8b-494f-9ac5-30e6bf7762ec",
                FullSelectorArgument = new InArgument<string>("<webctrl tag='P' aaname='No invoices based on your criteria could be found.' />"),
                FuzzySelectorArgument = new InArgument<string>("<webctrl tag='P' aaname='No invoices based on your criteria could be found.' type='' check:text='No invoices based on your criteria could be found.' />"),
                SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                TargetType = default(TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAzsAAAAVCAYAAABhYfD0AAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAXHSURBVHhe7ZntTSQ5FEU3J8IgDcIgC3JAIgX+EQbR9Oowc1ZXb+xuhl1gu+YeySqX/fy+un5cq/86lVJKKaWUUsoB6WWnlFJKKaWUckh62SmllFJKKaUckl52SimllFJKKYekl51SSimllFLKIellp5RSSimllHJIfrnsPD09nW5ubk4vLy8/V35we3v7tvc7rPz8W/CH38/k7u7udH9///Pt6/hIj6+R19fXt9+Q50d/z4eHh7ff6bsgNjlMsrbEOuf674IPxmd/J9/d31JKKaWU/4LtZWcKnT9FiEMvO1/HV1xeP4PvuOzgg2/kK+hlp5RSSilHYHnZQVBN4b16R7wxEGEr3NMn4skziL4pdBWK+kt7Y88zrGuTFxTE2qV1clrhZWd13viOFLy5nr3KHKeAtI+szx4nq35ju+rrJM8A9unDs5kbfmdtnLF+Y67IfIyTZx4fH9+ez8/P/9gRT1xjWI/imzWevkueyfWJPhjZk11/eZeMaQ7gd8vwu5m/g33L7ypt8OV6fm/iecdcy/6RW/pgj1rMM3PI723mcK6PpZRSSinXwPayo5ASBROkEJqCMGEdP9p4PsWYscDYgPBybi6ItcxrlWPGE2Mr9oQcFKwJ+WGnGPW888xXf+kr42TuQI7aZR+1M06y67dzz2Rfk5mbfTVP68nccg7ancsTiGUO2BqLM64bl6f+JOPy9Dxzz/huT3h6ZtaU7HJj7Vx/ZRdz5px5inUaHzvjzzjMV/2dvUo78tF3zoE42NmbVQ76Nm/WrbWUUkop5VrZXnYAUaQwUjABoijFZO4l2rHHXBBZCqmMwVPROH0qLlPw5VlBrKUfMJ5ibwrRyRSLqzhwKRcgdq5nf2eNl/oo2jF2fU04a0zO2Jtpz17mph2YgzXvejhz1Y51a8vfQX+5nuiPXMwNdrWCZyZzPXPL9ff0lyfvWQvMd7HOlR3fR/Z6V5s+IH8ryD3O5jdnPca01jwzY+5yKKWUUkq5Js5edkBBthNM4N5EO/YUVZBCin3j8cQ/YJ8+sedcCrTdBQNbbHJkPNeyzgTb9Jv5Mk+/DMm45o6ftGUYN+2A87OP5/rNYE/OCVR7y76+yC3t8WduPPEn5mD//J0mM1dh3dqsiaf+wPkcrJOLuUHWujq3y2Guf7S/PHk3dvZjvsPOjnV8Mc+Rv4voA2Y/co+z+f1az6w1z6y+hVUOpZRSSinXxMXLjgJPwQQpmCD3Eu3YU1RBikZgb8adPrFPcQkItBR1whq2l9jZESv9GkexqGDNXBLtAP/pK5k1XuqjaMfI+LOvCXvYZ4+nfe7bbzEHa07RnsxchXVryz5mD7NvE3LZ5T77di6H96zrL3ODjGl/shaY76Kvld3uO5xkPvO3zD2/V7EeY1prnsnaYL6XUkoppVwjFy87wDuiSEGJkFIIscbeFHegsNJGppBizn4KPubmoSjjmQJt5sqcczMe/smZs2m/E5nmI8zxaWxrTTvm2ICiEuaZ7N2qRn0ku37POvGn3UT/+BLzZA/IxX38ODcOdrOeCefsadrynP3hqY34G0Kez15B1pq+Weeds5Ndbrv+pg0QX7v0xdxeGd8zoi/P8LSe+Tumv0Qfwty6OWNuWY9nsCMn5qzlHsy9rLWUUkop5Vp512UnBZNgw1oKpIl7U8wh9FJIuT8FIjbGMHYKNFBcMlIg5nrGwma1nrCedgpUyJzMhadiMffE+hizt/pTXGaPk1W/L/V1go/MCzK3PJv12AvOMpjP3ypZ5crc2vStD23Fd4bnqS17l7Xmb+06zxWr3GC3nt8Bc2POGGnDc/bHvqW/JGvI3yHRh/jOyN5A+mKP3tt365v+8lvIWpnv+llKKaWU8n/ml8tOOSYI2ymISymllFJKOTK97PwB+K+B/6yUUkoppZTyJ9DLTimllFJKKeWQ9LJTSimllFJKOSS97JRSSimllFIOSS87pZRSSimllAPyOv0NaeUstEPdklYAAAAASUVORK5CYII=",
                DesignTimeRectangle = new Rectangle(547, 248, 823, 17),
                IsNativeTextCaseSensitive = false,
                ElementType = UIElementType.Text,
                Accuracy = 0.8,
                CvType = default(UIVisionCategoryType),
                FriendlyName = "'No invoices'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/cOfju5oKTEWyYJfBjecijw",
                ContentHash = "JWCIkMVmaUa5qwM3XM8KEg"
            };

            // Text is an expression that reads VendorTaxID when the step runs. ActivateBefore
            // brings the window forward first, and EmptyFieldMode SingleLine empties the field
            // before typing.
            var typeVendorTaxId = new NTypeInto
            {
                Text = new InArgument<string>(new VisualBasicValue<string>("VendorTaxID")),
                SecureText = null,
                DelayBetweenKeys = null,
                ActivateBefore = new InArgument<bool>(true),
                ClickBeforeMode = null,
                EmptyFieldMode = new InArgument<NEmptyFieldMode>(NEmptyFieldMode.SingleLine),
                DeselectAfter = null,
                IsPassword = false,
                VerifyOptions = null,
                AlterIfDisabled = null,
                InteractionMode = default(NChildInteractionMode),
                Target = vendorTaxIdInput,
                Timeout = new InArgument<double>(new VisualBasicValue<double>(TimeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                ContinueOnError = null,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = null,
                InScope = null,
                Version = default(NActivityVersion),
                DisplayName = "Type Into 'Vendor tax ID'"
            };

            // A single left click with no key modifiers, bound to the same timeout expression as
            // the typing step.
            var clickSearch = new NClick
            {
                KeyModifiers = new InArgument<NKeyModifiers>(NKeyModifiers.None),
                ClickType = new InArgument<NClickType>(NClickType.Single),
                MouseButton = new InArgument<NMouseButton>(NMouseButton.Left),
                CursorMotionType = null,
                VerifyOptions = null,
                AlterIfDisabled = null,
                ActivateBefore = new InArgument<bool>(true),
                InteractionMode = default(NChildInteractionMode),
                Target = searchButton,
                Timeout = new InArgument<double>(new VisualBasicValue<double>(TimeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                ContinueOnError = null,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = null,
                InScope = null,
                Version = default(NActivityVersion),
                DisplayName = "Click 'Search'"
            };

            // Warning-level entry naming the searched ID. For VendorTaxID "A1" the message is "No
            // invoices found for: A1".
            var logNoInvoices = new LogMessage
            {
                Message = new InArgument<object>(new VisualBasicValue<object>("\"No invoices found for: \" + VendorTaxID")),
                Level = new InArgument<LogLevel>(LogLevel.Warn),
                DisplayName = "Log Message"
            };

            // Replaces the output with a new table that has no columns and no rows, rather than
            // appending to it. A caller can tell this case by a row count of zero.
            var assignEmptyTable = new Assign
            {
                To = new OutArgument<DataTable>(new VisualBasicReference<DataTable>("ExtractedInvoices")),
                Value = new InArgument<DataTable>(new VisualBasicValue<DataTable>("new DataTable()")),
                DisplayName = "Assign - no invoices"
            };

            // The log comes before the assignment, so the warning is written even if the
            // assignment then fails.
            var noInvoicesSequence = new Sequence { DisplayName = "Target appears - no invoices" };
            noInvoicesSequence.Activities.Add((LogMessage)Init(logNoInvoices, "LogMessage_3"));
            noInvoicesSequence.Activities.Add((Assign)Init(assignEmptyTable, "Assign_1"));

            // AppendResults is true and DataTable is bound in/out, so rows are appended to
            // whatever ExtractedInvoices already holds when the step starts. If the table cannot
            // be found or read, the workflow fails.
            var extractInvoices = new NExtractData
            {
                DataTable = new InOutArgument<DataTable>(new VisualBasicReference<DataTable>("ExtractedInvoices")),
                ExtractMetadata = new InArgument<string>("<extract-table get_columns_name='1' get_empty_columns='1' columns_name_source='Longest' />"),
                LimitExtractionTo = default(LimitType),
                MaximumResults = new InArgument<int>(0),
                NextLink = null,
                InteractionMode = default(NChildInteractionMode),
                DelayBetweenPages = null,
                AppendResults = true,
                InUiElement = null,
                OutUiElement = null,
                ExtractDataSettings = null,
                Timeout = new InArgument<double>(new VisualBasicValue<double>(TimeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                Target = invoicesTable,
                ContinueOnError = new InArgument<bool>(false),
                ScopeIdentifier = null,
                InScope = null,
                Version = default(NActivityVersion),
                DisplayName = "Extract Table Data"
            };

            // The only path that reads the results table. A failed extraction propagates out of
            // the whole activity because ContinueOnError is false.
            var extractSequence = new Sequence { DisplayName = "Target does not appear" };
            extractSequence.Activities.Add((NExtractData)Init(extractInvoices, "NExtractData_1"));

            // Waits for the no-invoices paragraph for up to twice the base timeout: TimeoutDesired
            // 30 gives 60. If the paragraph shows up, IfExists runs. If not, IfNotExists runs only
            // once that wait has run out, so extraction starts after up to 60 seconds in that
            // example. CheckVisibility false means the element only has to be found, not shown.
            var checkNoInvoices = new NCheckState
            {
                DelayAfter = null,
                ContinueOnError = null,
                Exists = null,
                Timeout = new InArgument<double>(new VisualBasicValue<double>("Convert.ToDouble(TimeoutDesired)*2")),
                Mode = default(NCheckStateMode),
                CheckVisibility = false,
                IfExists = (Sequence)Init(noInvoicesSequence, "Sequence_3"),
                IfNotExists = (Sequence)Init(extractSequence, "Sequence_4"),
                EnableIfExists = true,
                EnableIfNotExists = true,
                DelayBefore = null,
                Target = noInvoicesMessage,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = null,
                InScope = null,
                Version = default(NActivityVersion),
                DisplayName = "Check App State 'No invoices'"
            };

            // The order matters. The field must be filled before Search is clicked, and the check
            // must come after the click so that it looks at the results page, not the search form.
            var browserBody = new Sequence { DisplayName = "Do - download invoices by vendor tax ID" };
            browserBody.Activities.Add((NTypeInto)Init(typeVendorTaxId, "NTypeInto_1"));
            browserBody.Activities.Add((NClick)Init(clickSearch, "NClick_1"));
            browserBody.Activities.Add((NCheckState)Init(checkNoInvoices, "NCheckState_1"));

            // The card calls this handler with one argument named WSSessionData. The body never
            // reads it.
            var browserAction = new ActivityAction<object>
            {
                Argument = new DelegateInArgument<object> { Name = "WSSessionData" },
                Handler = (Sequence)Init(browserBody, "Sequence_2")
            };

            // Info-level start entry. For VendorTaxID "A1" it reads "Start downloading all
            // invoices by vendor tax ID: A1".
            var logStart = new LogMessage
            {
                Message = new InArgument<object>(new VisualBasicValue<object>("\"Start downloading all invoices by vendor tax ID: \" + VendorTaxID")),
                Level = new InArgument<LogLevel>(LogLevel.Info),
                DisplayName = "Log Message"
            };

            // Runs before the card, in the current session, with a relative file path. Browser is
            // passed in/out, so any element the navigation leaves in it is the one the card
            // attaches to. TimeoutDesired is passed in only.
            var navigateToSearch = new InvokeWorkflowFile
            {
                WorkflowFileName = new InArgument<string>("Navigation\\Navigate to search for invoice.xaml"),
                TargetSession = InvokeWorkflowTargetSession.Current,
                UnSafe = false,
                AssemblyName = "UiPath.VelriRen",
                ContinueOnError = null,
                Timeout = null,
                Arguments = new Dictionary<string, Argument>
                {
                    { "Browser", new InOutArgument<UiElement>(new VisualBasicReference<UiElement>("Browser")) },
                    { "TimeoutDesired", new InArgument<int>(new VisualBasicValue<int>("TimeoutDesired")) }
                },
                LogEntry = null,
                LogExit = null,
                ArgumentsVariable = null,
                Level = null,
                DisplayName = "Invoke Navigate to search for invoice workflow"
            };

            // Attaches by instance to the element in Browser instead of opening a new window, with
            // simulated interaction and no window resize. On completion it writes the element back
            // to Browser.
            var useBrowser = new NApplicationCard
            {
                OCREngine = null,
                Body = browserAction,
                TargetApp = null,
                ContinueOnError = null,
                Timeout = new InArgument<double>(new VisualBasicValue<double>(TimeoutExpression)),
                InUiElement = new InArgument<UiElement>(new VisualBasicValue<UiElement>("Browser")),
                OutUiElement = new OutArgument<UiElement>(new VisualBasicReference<UiElement>("Browser")),
                InteractionMode = NInteractionMode.Simulate,
                AttachMode = NAppAttachMode.ByInstance,
                OpenMode = null,
                CloseMode = null,
                WindowResize = NWindowResize.None,
                UserDataFolderMode = null,
                UserDataFolderPath = null,
                IsIncognito = null,
                WebDriverMode = null,
                Version = default(NApplicationCardVersion),
                ScopeGuid = "abc9e2bf-73a4-4358-8c57-a3a21118d586",
                ConnectionId = null,
                ConnectionName = null,
                IsAuthenticationRequired = false,
                DisplayName = "Use Application/Browser 'Invoices'"
            };

            // Reached only if every earlier step completes. A failure in navigation, typing,
            // clicking or extraction ends the sequence before this entry is written.
            var logEnd = new LogMessage
            {
                Message = new InArgument<object>(new VisualBasicValue<object>("\"End downloading all invoices by vendor tax ID: \" + VendorTaxID")),
                Level = new InArgument<LogLevel>(LogLevel.Info),
                DisplayName = "Log Message"
            };

            // Top-level order: start log, navigation, browser work, end log. Each step waits for
            // the one before it to finish.
            var main = new Sequence { DisplayName = "Download_invoices_by_vendor_tax_ID" };
            main.Activities.Add((LogMessage)Init(logStart, "LogMessage_1"));
            main.Activities.Add((InvokeWorkflowFile)Init(navigateToSearch, "InvokeWorkflowFile_1"));
            main.Activities.Add((NApplicationCard)Init(useBrowser, "NApplicationCard_1"));
            main.Activities.Add((LogMessage)Init(logEnd, "LogMessage_2"));

            // The outer sequence is registered last, after all of its children.
            Init(main, "Sequence_1");
            // When the EnableCurrentDirectoryWrapper flag is set, the returned root is the wrapper
            // sequence and main runs inside its try block. Otherwise main itself is the root.
            return __UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID__.CompilationFlags.EnableCurrentDirectoryWrapper ? WrapCurrentDirectory(main) : main;
        }

        /// <summary>
        /// Runs the body with the library's folder as the current directory, and puts the one
        /// before back afterwards, also when the body fails.
        /// </summary>
        private static System.Activities.Activity WrapCurrentDirectory(System.Activities.Activity body)
        {
            // One expression string serves both as a read (the variable default) and as a write
            // target (the Assign To reference). The variable default is taken when the wrapper
            // sequence starts, before the try block changes the directory.
            const string CurrentDirectory = "System.Environment.CurrentDirectory";
            return new Sequence
            {
                Variables = { new Variable<string> { Name = "____currentDirectory____", Default = new VisualBasicValue<string>(CurrentDirectory) } },
                Activities =
                {
                    new TryCatch
                    {
                        // The directory is changed first and the body runs after. With an assembly
                        // at …\Lib\UiPath.VelriRen.dll, the current directory becomes …\Lib for
                        // the whole body.
                        Try = new Sequence
                        {
                            Activities =
                            {
                                new Assign
                                {
                                    // This assigns Environment.CurrentDirectory, which is
                                    // process-wide, so other work in the same process sees the
                                    // change until the finally block restores it. If the type
                                    // lookup fails, the error is raised inside the try block and
                                    // the old directory is still restored. Because there is no
                                    // catch, errors continue outward after the restore.
                                    To = new OutArgument<string>(new VisualBasicReference<string>(CurrentDirectory)),
                                    Value = new InArgument<string>(new VisualBasicValue<string>("new System.IO.FileInfo(System.Type.GetType(\"UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID, UiPath.VelriRen\").Assembly.Location).Directory.FullName")),
                                },
                                body,
                            },
                        },
                        Finally = new Assign
                        {
                            To = new OutArgument<string>(new VisualBasicReference<string>(CurrentDirectory)),
                            Value = new InArgument<string>(new VisualBasicValue<string>("____currentDirectory____")),
                        },
                    },
                },
            };
        }

        /// <summary>
        /// Left empty by this class's constructor. It serves only as the starting contents of each
        /// build's IdRefDictionary.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Maps each built activity object to its id string. It is replaced on every
        /// GetImplementation call, and Init must not run before it is set.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Returns the same object it was given, so call sites can cast it back and nest it in one
        /// expression. Passing the same node twice makes Dictionary.Add throw, and a null node also
        /// throws.
        /// </summary>
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
