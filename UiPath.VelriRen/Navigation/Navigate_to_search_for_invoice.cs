/*
 * Defines a workflow activity that moves a browser session from its dashboard to the invoice
 * search page and then confirms that it arrived. The constructor attaches the expression imports,
 * the assembly references and the compiled expression root to the instance. It then hands
 * GetImplementation to the runtime, which builds the activity tree when it needs it. That tree
 * logs a start message and invokes the home-page workflow with Browser and TimeoutDesired. Inside
 * an application card bound to Browser, it clicks the Invoices menu, clicks its search link and
 * checks for a marker on the search page. A missing marker logs an error and throws, so the end
 * message is reached only when nothing before it throws.
 */
using System;
using System.Activities;

namespace UiPath_VelriRen.Navigation
{
    /// <summary>
    /// These attributes only decide how the activity is listed and labelled at design time. They
    /// take no part in execution.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen.Navigation")]
    [System.ComponentModel.DisplayNameAttribute("Navigate to search for invoice")]
    [System.ComponentModel.DescriptionAttribute("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Navigate_to_search_for_invoice : System.Activities.Activity
    {
        #region Properties

        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<int> TimeoutDesired { get; set; }

        /// <summary>
        /// This is in/out because three places use it. The card reads it through InUiElement and
        /// writes it back through OutUiElement, and the home-page workflow receives it by
        /// reference. The caller therefore ends up holding whatever element was written last.
        /// Expression texts "Browser" in GetImplementation name this property, so they must follow
        /// any rename.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public InOutArgument<global::UiPath.Core.UiElement> Browser { get; set; }

        /// <summary>
        /// Maps an activity node object to its id string. It is filled only through
        /// InitFromConstructor, and it acts as the seed that every GetImplementation call copies
        /// into IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// This is replaced by a fresh copy of the constructor seed on each GetImplementation call,
        /// so ids from an earlier build of the tree do not carry over. Init adds to it as each node
        /// is created.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        #endregion


        #region Constructors

        /// <summary>
        /// Every call here passes this instance, so the imports, references and expression root
        /// belong to this object alone. The namespace list gives VB expressions access to names
        /// such as Convert (System) and UiElement (UiPath.Core) without qualification. All of this
        /// setup is done before Implementation is assigned.
        /// </summary>
        public Navigate_to_search_for_invoice()
        {
            // This must exist before GetImplementation runs, because that method copies it. The
            // Dictionary copy constructor throws ArgumentNullException on a null source.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();

            // Visual Basic implementation imports: {"Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Runtime.InteropServices", "System.Runtime.Serialization", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Platform.ObjectLibrary", "UiPath.Shared.Activities", "UiPath.UIAutomationNext.Activities", "UiPath.UIAutomationNext.Contracts", "UiPath.UIAutomationNext.Enums"}
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>
            {
                "Microsoft.VisualBasic",
                "Microsoft.VisualBasic.Activities",
                "System",
                "System.Activities",
                "System.Activities.Expressions",
                "System.Activities.Statements",
                "System.Activities.Validation",
                "System.Activities.XamlIntegration",
                "System.Collections",
                "System.Collections.Generic",
                "System.Collections.ObjectModel",
                "System.Data",
                "System.Diagnostics",
                "System.Drawing",
                "System.IO",
                "System.Linq",
                "System.Net.Mail",
                "System.Runtime.InteropServices",
                "System.Runtime.Serialization",
                "System.Windows.Markup",
                "System.Xml",
                "System.Xml.Linq",
                "UiPath.Core",
                "UiPath.Core.Activities",
                "UiPath.Platform.ObjectLibrary",
                "UiPath.Shared.Activities",
                "UiPath.UIAutomationNext.Activities",
                "UiPath.UIAutomationNext.Contracts",
                "UiPath.UIAutomationNext.Enums",
            });

            // Visual Basic implementation references: {"Microsoft.Bcl.AsyncInterfaces", "Microsoft.VisualBasic", "mscorlib", "PresentationCore", "PresentationFramework", "System", "System.Activities", "System.Collections", "System.ComponentModel.TypeConverter", "System.Core", "System.Data", "System.Data.DataSetExtensions", "System.Drawing", "System.Linq", "System.Memory", "System.ObjectModel", "System.Private.CoreLib", "System.Runtime.Serialization", "System.ServiceModel", "System.ValueTuple", "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.OCR.Activities", "UiPath.OCR.Activities.Design", "UiPath.Platform", "UiPath.System.Activities", "UiPath.System.Activities.Design", "UiPath.UiAutomation.Activities", "UiPath.UIAutomationCore", "UiPath.UIAutomationNext", "UiPath.UIAutomationNext.Activities", "UiPath.Workflow", "WindowsBase"}
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>
            {
                new System.Activities.Expressions.AssemblyReference
                {
                    // Each reference is given by simple name only, with no version or public key.
                    // Which build of each assembly gets loaded is therefore left to assembly
                    // resolution in the host. These references and the imports above are what the
                    // VB expression texts in GetImplementation compile against.
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow"),
                },
                new System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase"),
                },
            });

            // The runtime calls GetImplementation later, when it needs the body, and not here in
            // the constructor. Each call produces a tree of brand-new node objects.
            Implementation = new System.Func<System.Activities.Activity>(GetImplementation);
            // Registers the object through which the runtime evaluates this implementation's VB
            // expressions in compiled form. The expression texts written in GetImplementation and
            // this root belong together whenever either one is edited.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_bc0a.Navigate_to_search_for_invoice_Expressions(this));
        }

        #endregion


        #region Workflow

        /// <summary>
        /// Builds the tree from the bottom up: UI targets first, then leaf activities, then the
        /// sequences and the card that contain them. Each container's Activities initializer needs
        /// its children to exist already. The order of the Init calls does not affect run order;
        /// only the order inside each Activities list does.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // The dictionary is copied rather than shared, so the entries that Init adds during
            // this build never reach the constructor seed. With an empty seed, the build starts
            // from an empty dictionary.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // One expression text is shared by the card, both clicks and the state check. Each of
            // them wraps it in its own VisualBasicValue<double>, which converts the int argument
            // at run time; for example, 45 becomes 45.0.
            var timeoutExpression = "Convert.ToDouble(TimeoutDesired)";
            // This ties the first click to the application card. It is set as ScopeGuid on the
            // card and as ScopeIdentifier on clickInvoicesMenu, so if you edit one you must edit the other.
            var scopeIdentifier = "41387d8d-5f84-44f3-aa94-93b2d43f94bb";

            // Describes the Invoices button. Its SearchSteps combine Selector, FuzzySelector and
            // Image, so the strict full selector is part of its search. The other two targets use
            // only the fuzzy selector and the image. The scope selector restricts matching to a
            // window whose html title is the dashboard title.
            var invoicesMenuTarget = new global::UiPath.UIAutomationNext.TargetAnchorable()
            {
                // Properties set to default(...) take the enum's zero value. DesignTimeScaleFactor
                // 1.399999976158142 is the single-precision value 1.4 widened to double. The
                // rectangle string is parsed by the Rectangle type converter as X 578, Y 1052,
                // width 280, height 64.
                Visibility = default(global::UiPath.UIAutomationNext.Enums.NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "3d0f42988fd656c220ad04560ab019b6.png",
                ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<html title='ACME System 1 - Dashboard' />",
                    DisplayName = "Literal<String>",
                }),
                BrowserURL = "https://invoice-portal.example/home",
                SelectionStrategy = default(global::UiPath.UIAutomationNext.Enums.SelectorStrategy),
                PositioningType = default(global::UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                DesignTimeScaleFactor = 1.399999976158142,
                Version = default(global::UiPath.UIAutomationNext.Enums.NTargetVersion),
                Guid = "5a2bf2d0-b99f-4d0c-ab09-78195b6df37f",
                FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='Invoices' parentid='dashmenu' tag='BUTTON' />",
                    DisplayName = "Literal<String>",
                }),
                FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='Invoices' parentid='dashmenu' tag='BUTTON' type='button' check:text='Invoices' />",
                    DisplayName = "Literal<String>",
                }),
                SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                TargetType = default(global::UiPath.UIAutomationNext.Enums.TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAK4AAAArCAYAAADhcbOFAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAMpSURBVHhe7Z1BSitBFEX/nlxAFuAC3IDzbMAFZO7cuQtwAZlHhAwEQRCcKYIgOAgE2n/6923Kl2p/FDVdlXvg0V1Vr6pLcnxponT+NMYUiMU1RWJxTZFsiPv6+trc3d0119fXzdXVVbNYLByOncRyuWxub29bJyPvxH14eGiTOZK8Xq+7EWN+n9Vq1Tw9PbUSc0zpxUVUpM3ZbcwuoYDy7p+62YtLSabSGjNGqLg4KnpxqbaUZmPGiKqu6MXlPsKYMZM6anFNMVhcUyQW1xSJxTVFYnFNkVQt7nw+34jLy8vm8fGxyzClUq240+m0OTg42Ijj4+NW4KOjIwtcMNWKi6CIiqCcqy1xNWZ5y6R6cc/OzvrbhCju/+Ql9+TkpGv9PNrXzc1N12OG2MuKy32u+ojz8/Nu1nsY+01xzfZULy7inZ6etkF7Mpn0bQWVLofFHS/Vi7tNIG+OKO7h4WGbyzHO5e2ddqzeyhe0NTfm524VuH6aH3/J0r0QkXQsN14qe1VxYyiH8xw5ccmXWBJNMpHLnBTJDhxTeTRf8kZxWS+VPo4zlu6PdeJ4+rPl9lcq1YvLi815jNls1ov0GXHTNtA3JF5sc/5RRc7l0xdhnHU0L4U96+eJ4tbEXojLMYZeYM4/I27MjX1pO61wyMa1ooiqkpCKGyWOaO+50J61tmJorRLZC3FzwScLevGjjOIr4nIuWVlbFfYnxNV1toG1FDVQvbjpx2ExkI6c7xRXgtIXJaEtkQV5rAGprEOii1T4z/DRmiVRvbjbxHeKC7p2Ohcks6qoRJXMscoyX1KDZFY+Y1xLaFz7Sc9Bsmv9ktk7cdMXWiJF8cRXxZUgucqmayokIURxgesP5QPXHxqXyGnUIC244v6NIXHNeKlW3FjZhoK/pF1cXHSzTClUK66pG4trisTimiKxuKZILK4pEotrisTimiLJiuunNZoxg5s4KnpxeXx+fOqzMWPh+fk5/3xcjOb5o666Zmzo2bgvLy9dTyIu8ERyEqi8/v4Hs2twEFn5Ip37+/uu9x/vxAWes89/EyEwN8MOx64CB3GR24TIhrjGjJ+meQPVNqMsIJQ0ewAAAABJRU5ErkJggg==",
                DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("578, 1052, 280, 64"),
                IsNativeTextCaseSensitive = false,
                ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Button,
                Accuracy = 0.8,
                CvType = default(global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                FriendlyName = "'Invoices'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/yicUCuGykk2BkADiePLKHQ",
                ContentHash = "z-xy6JbKjUmcT4mydOs1Bg",
            };
            // Describes the "Search for Invoice" link (tag A) inside the dashboard menu. It shares
            // its scope title with the menu target, so both clicks act on the dashboard page
            // before any page change. Its SearchSteps leave out Selector, so it is located by the
            // fuzzy selector (FuzzyAccuracy 0.5) and the image only.
            var searchForInvoiceTarget = new global::UiPath.UIAutomationNext.TargetAnchorable()
            {
                // The rectangle "723, 512, 211, 22" parses to X 723, Y 512, width 211, height 22.
                // DesignTimeScaleFactor is 0 here, unlike the 1.4 on the menu target.
                Visibility = default(global::UiPath.UIAutomationNext.Enums.NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "4f17b8e3faf46fa1bf71417319115263.png",
                ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<html title='ACME System 1 - Dashboard' />",
                    DisplayName = "Literal<String>",
                }),
                BrowserURL = "https://invoice-portal.example/home",
                SelectionStrategy = default(global::UiPath.UIAutomationNext.Enums.SelectorStrategy),
                PositioningType = default(global::UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                DesignTimeScaleFactor = 0,
                Version = default(global::UiPath.UIAutomationNext.Enums.NTargetVersion),
                Guid = "3c7fc46a-1517-4599-a399-d982c2933fc8",
                FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='Search for Invoice' parentid='dashmenu' tag='A' />",
                    DisplayName = "Literal<String>",
                }),
                FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='Search for Invoice' parentid='dashmenu' tag='A' type='' check:text='Search for Invoice' />",
                    DisplayName = "Literal<String>",
                }),
                SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                TargetType = default(global::UiPath.UIAutomationNext.Enums.TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAANcAAAAaCAYAAAAkC8nfAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAMvSURBVHhe7ZxdThtBEITnND4H1+AcHINbcAyOwRvyKxIYgxD/AiEt+hwVKnXGDjG7MSj18Gl3unt6ZuwqBoko7e3tbTg7OxsuLi6Gl5eXEMIXuLq6Gubz+YCv2uvr62rw/PzcLQ4hfB58dHp6OuCrRoBBLQohbIf81OS0x8fHEMII4Cd81TSoBSGE7cBPT09PQ7u/v4+5QhgR/PTw8DC029vbmCuEEcFPd3d3Q7u5uYm5QhgR/MSl1a6vr2OuEEYEP3FpNf7oNaa5Tk5Ohtls9sHe3l63bmyOj49X67F+L+8cHBysavf397v5z8C5jo6OurmvwN6glws/A/zEpdWWy+Wo5kK0LjqE8i8M9jfmYj/U93KfZSpzhZ8PfuLSapeXl6OZSwL3mG4yiVk1UE3HuOY0n1uGp8zjtcTUV7cS9Azk82QOj2kOOeLCe2iO5rM3X1c3Yr2FDg8PP3rpXEI1dY7ODX4e+vTiYffgJy6ttlgsRr259KX3vvBqNImS9yoq6hCv5iBM5ZinMTWM6el19JLIK24MryNGD39fJ9xqLs3zM4LMpDrtj3hvr/45+Lv3olZx33P4HkxmLkA0fOFCAkUIEhEQXycMibcaUmOequVdvRRnrgvbUW/evbfnYN3ewHu42GvO+2t/9dx+JjeUz1Wd4noHXy/sHvzEb4SNfw0/trkciRQxVNMJ6iQwh7mKS2Qau7hAglWcuYjOa4TEWHt7Tvv2eY4LepO5iHNu1tAPltrbz7TJXF5b0Xph9+AnLq12fn4+mrkQkYtM8OUjEgTgN5dDXL8mwToDuBBVC+Q9zlx6eI1w8XtvzwE5xSveY5O5eCqv82mvqvcz/clcitfzh+/DJOaSSFwQuq16eXIyAE+JT8Lm2etZxas8T4mOuHpXfD5CrjcKPfTu8xzvsclc2r/vTTU6L3O1VzeX/8Dx8/l66u+fT9gtk5gLXEzC8xJJzUnMIIHBOvGoFqjZ1lwaq5fW0X5UU/Eem8ylPGgM9XNSXOfWuLe3Gve1wu6ZzFwh/O/EXCFMRMwVwkTEXCFMRMwVwkTEXCFMRMwVwkT8Zq7630OFELbjl7kWwzskLNrI2OLI6AAAAABJRU5ErkJggg==",
                DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("723, 512, 211, 22"),
                IsNativeTextCaseSensitive = false,
                ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Text,
                Accuracy = 0.8,
                CvType = default(global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                FriendlyName = "'Search for Invoice'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/l5TRGQ91Tk-MOcB5O4EIHg",
                ContentHash = "i5KdhbN8pk-_AwqGZTXyAg",
            };
            // The element that proves the search page loaded: a paragraph matched only under the
            // search page title. In the fuzzy selector's check:text, &apos; stands for the
            // apostrophe in the visible text.
            var searchPageMarkerTarget = new global::UiPath.UIAutomationNext.TargetAnchorable()
            {
                // Its scope selector names the search page title instead of the dashboard title,
                // so this target can only match once the browser shows a page with that title. The
                // aaname in both selectors has * where check:text spells the apostrophe. The
                // rectangle parses to X 533, Y 182, width 413, height 34.
                Visibility = default(global::UiPath.UIAutomationNext.Enums.NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = "88add1fd6d695047ecd95a603eaf7c9b.png",
                ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<html title='ACME System 1 - Search' />",
                    DisplayName = "Literal<String>",
                }),
                BrowserURL = "https://invoice-portal.example/invoices/search",
                SelectionStrategy = default(global::UiPath.UIAutomationNext.Enums.SelectorStrategy),
                PositioningType = default(global::UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                DesignTimeScaleFactor = 0,
                Version = default(global::UiPath.UIAutomationNext.Enums.NTargetVersion),
                Guid = "b403a2d2-63c9-4783-b5c9-8963501f73a2",
                FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='You may search based on the Vendor* TaxID OR based on the Invoice Number.' />",
                    DisplayName = "Literal<String>",
                }),
                FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>
                {
                    Value = "<webctrl aaname='You may search based on the Vendor* TaxID OR based on the Invoice Number.' tag='P' type='' check:text='You may search based on the Vendor&apos;s TaxID OR based on the Invoice Number.' />",
                    DisplayName = "Literal<String>",
                }),
                SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                TargetType = default(global::UiPath.UIAutomationNext.Enums.TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAaEAAAAmCAYAAABtaiQWAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAiISURBVHhe7ZyBcRw3EASdE8NQGgxDWSgKhaEwFA1d7WLLU2vgeP+idHp6ugp1OGCx2B3gf0Vb4l8vpZRSykW0CJVSSrmMFqFSSimX0SJUSinlMlqESimlXEaLUCmllMtoESqllHIZ/ylCz8/PL58+fXp9+xfGaeUYNPr8+fPr2x40/vLly+vb7+Pp6enl27dvr2/vx9evX3/cG/yzz/fv3/95vxXWsR6fE/ZYjd8D+t96pznbs+emDqt279kTr2vRYeX7LfCR9nkfdjHv7jTjV3wvpA7vDfmqCf2fuW/q+SvIOB+Z5U9C8wvyVwr50eDD0SL0c0UI0HF+ub33PUT/W79AWXPPud2z1wp8uH9qLswdaYR9xqGmftGuNPYPBat70yJ0zHvf2Y/IsggpnF8iXNw8CC+lTeaF3F0U7Gj4ZT12+NdfXnZtaH7gXC+szXdJn7Qk/eZ+fojnHDHSGDOntHUMG2JxnPcV7J92qdOMW+2n7ru4pxY5Ptcl2tE8e/ySQ+o1wZ9z2Pqe+Z2NVdQgwTbt07/6qVHOqR/MvfN86M815uIc486lL+/mDnWcZJw04sd/+uPdtTzNddoJY8aY7Oxz3HwnzLtvoobMsy5znPcVW9Geln7zLs1Y8e146jDRjqYOb91JybhWd+lsrJJ6Ht1N+hkP/tyLp/apYa5JrTOWMzFezfb/CZEsDQHyYkEKhI3z2YfdRcEOURBO8VY+6NMEOw4NYVNQ7PMAxT2AOPSFvX38YQcemGQsPHPP/OCCe2GnD3NbxcbalZ39jNt98J0fKsczB6Cv3SrXVTxpl3vSzzWMr8409cCWNdqljkexTmas+Z4xrvRb5WJcasu4ce3s7M8Y3UfYb6WLMOdekprBPAP95T7YOD7XCz70k+zGzSXzTZxnboK/nCMe46Ovbqkp8xmH43OfqYe5auc+SdrlnvZdg995HpIx0NeOXHiHo1gT9wXXrHJizNi0y7jpA301pZ9x2tfX2Riv5vAvJpAATQEgRYUUjATzYOkrbDLtWK+wuw8W5KWmr7g7e/xqk8yc0m9C7MY5D3CVGz6n3c4347l+5Q9Sj50N++U4fWxharDSJM9QtMNX6stemZ9knKxLfzl3FOsktUwfwFzqalzmYo7GAnOvfMd3+mOc+ZmLrDQ74ihPMQfBnraKC6YmMv1Irp2omfnOtlvHPpnXLs/Ua2dDPjmeZzdjn+9y9hx32gF22NvXX+ZwFGuS467Xd85lPOl7nmVqp69VLrfEeDWHRWh1mUksE8mDmReS/uqiTDvW4xdSUH1n0w6/NN5njDLXr8Zs+iWuHDdOnrnPLrdpNz8UwniuZ43reGYMecHoO+5lnjHTGDNX7YD1+Q5eTuzFdcSY+2ecSZ7b9Jdzu1hXzHWpF+PTD3HNnI0FmM+98O87NnlO7rfSRpyjpUYr8LXKc+aR2mb+kjqs5mF3RrtxNeOZesE8/wn+pqba08/c3ANY55j58ExbG+BTO2B9vgv2Z85xpx1gh719/aVOR7Emqafr9T21po8Nubkn8eeZsa9662uXy9kYr+bmIjSFmweTF9ILMMFn2rFe0VPQuZ7xvBDM48tDPQI/5mK8k3mYmY97yYxNpl3GnDCe6/U39Z0xCXaOs98qFsBX6jPfIc9QtMNv7s9emZ9knOagv5w7inViXKyf8aHXSlfXmKOxAPuyTvKd+NLfPI/ce8Vbec29YY5Nbc09/RoXpK7JzEV29jmeegl7rs4cGM8cMqc8B89lpaPjxJG+kswb5rucPcedFpBx09df5nAUa5J6ul7fOQf4w697wLwTK313uZyN8WpuLkJAwl4A5hWAMfsKvroorElxsPOgU9Dcx8PRDphnbIX7C37Mhb3t58XI+IFx48w1gO0qh2mHv4xZGHevjME8Je145gV2fK7JGHgap3b6SHINuelvaoJN5if41g7/rPeDlHNHsa5gHntzkBkXfcZSSzAWmHOs0W/6cw1P++YijOf+5ICPHczNHFjjmLGpBU+0Amzcn777pK6SeazInMH83Mv3ZOqWEGfqg39imGvSjn5q5fhck7nkvdEufUiuMRee9lkLK+0kY6CvNu77VqyJ+8Jck3OAD95X52Pc9M1bXxkXoK93RhvYxXg1dxUhk7MlJMkYz/zAJIok2HvQeTm8eDRjyXjwvYpPPFTjSYyT5t7gGC0vCfHOvXjX1jynHfukf2E816dNxpaX0L7NSweZa2oL+mOcvpdy4nqavvHLGiHmqQN4J/SfPvJM4SjWibYrDVM/YzIOczQWwU+uyf3pO+d+M5ck9z+Tx7QxVhr6qNO01Q4YZx4yl/TzFpknLe/D1Es8hwkarM4Bctzc1NVx58T9bcncRx0mmZ++5zkazwrXu0YfnoM+jmKV1NP1jEHOgfOpB6g9LfVd+aJlXjlO+xM5LEJ/OojtIZRSSnk8HrII+SeG/NNiKaWUx+OhfxIqpZTy2LQIlVJKuYwWoVJKKZfRIlRKKeUyWoRKKaVcRotQKaWUy1gWIf79zfzrz0f/uOse+CvW8x9llVJK+X+xLUIUifyHoC1CpZRS3pvDn4Sy6GQR4ldH5E9K9P0VGhSX/DUTrGOefvrjff5aD9n9Cgr86Gv3KztKKaU8DtsiZPHwy/6WIuScxcgCM/v6s+jwmxDm71fCl78viX4WpVJKKY/NYRGyIPC8pQhZaHjyLjs7cE9a+rZAAeMWpFJKKY/PYRECigZf/Lz/yiLkHI252bRpESqllI/Dm0UIKAJ8+VuEKBTvXYR2PwklLUKllPKxOFWELCZZhOz7n+zuKUIWm6P/J5R7tQiVUsrH4lQRAgqAxQDoUyx4zuJytghRUHjSLDpgUbLJLEL09VdKKeXxWBahUkop5XfQIlRKKeUyWoRKKaVcRotQKaWUy2gRKqWUchEvL38DWp81WzCF6UMAAAAASUVORK5CYII=",
                DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("533, 182, 413, 34"),
                IsNativeTextCaseSensitive = false,
                ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Text,
                Accuracy = 0.8,
                CvType = default(global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                FriendlyName = "'You may'",
                Reference = "R-tCXHHCf02Oi2KphFNhyQ/JNcj3nmmCU6qb7m-k_qlHA",
                ContentHash = "4DT7roihJUCVaUfWaM35Jg",
            };

            // Opens the Invoices menu. This has to run before clickSearchForInvoice, because the link it
            // reveals is what clickSearchForInvoice looks for.
            global::UiPath.UIAutomationNext.Activities.NClick clickInvoicesMenu = new global::UiPath.UIAutomationNext.Activities.NClick
            {
                // Together with ClickType and MouseButton, this makes a single left click with no
                // keys held. ActivateBefore set to true brings the target's window forward before
                // the click.
                KeyModifiers = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                    DisplayName = "Literal<NKeyModifiers>",
                }),
                ClickType = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NClickType>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NClickType>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NClickType.Single,
                    DisplayName = "Literal<NClickType>",
                }),
                MouseButton = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NMouseButton>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                    DisplayName = "Literal<NMouseButton>",
                }),
                CursorMotionType = null,
                VerifyOptions = null,
                AlterIfDisabled = null,
                ActivateBefore = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>
                {
                    Value = true,
                    DisplayName = "Literal<Boolean>",
                }),
                InteractionMode = default(global::UiPath.UIAutomationNext.Enums.NChildInteractionMode),
                Target = invoicesMenuTarget,
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                ContinueOnError = null,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = scopeIdentifier,
                InScope = null,
                Version = default(global::UiPath.UIAutomationNext.Enums.NActivityVersion),
                DisplayName = "Click 'Invoices'",
            };
            // Registers the click under id "NClick_1". Dictionary.Add throws ArgumentException
            // when the same node is added twice, so each node is passed to Init once per build.
            // The id strings are values, not keys, and the code keeps them distinct by their
            // numeric suffixes.
            Init(clickInvoicesMenu, "NClick_1");

            // Clicks the link inside the menu just opened. ScopeIdentifier is null here, unlike
            // clickInvoicesMenu, so this click is not tied to the scope guid.
            global::UiPath.UIAutomationNext.Activities.NClick clickSearchForInvoice = new global::UiPath.UIAutomationNext.Activities.NClick
            {
                // The same plain click settings as clickInvoicesMenu.
                KeyModifiers = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                    DisplayName = "Literal<NKeyModifiers>",
                }),
                ClickType = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NClickType>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NClickType>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NClickType.Single,
                    DisplayName = "Literal<NClickType>",
                }),
                MouseButton = new System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NMouseButton>(new System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                {
                    Value = global::UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                    DisplayName = "Literal<NMouseButton>",
                }),
                CursorMotionType = null,
                VerifyOptions = null,
                AlterIfDisabled = null,
                ActivateBefore = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean>
                {
                    Value = true,
                    DisplayName = "Literal<Boolean>",
                }),
                InteractionMode = default(global::UiPath.UIAutomationNext.Enums.NChildInteractionMode),
                Target = searchForInvoiceTarget,
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                ContinueOnError = null,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = null,
                InScope = null,
                Version = default(global::UiPath.UIAutomationNext.Enums.NActivityVersion),
                DisplayName = "Click 'Search for invoice'",
            };
            // Registering this node second has no effect on when it runs. browserBody's Activities
            // list puts it after clickInvoicesMenu.
            Init(clickSearchForInvoice, "NClick_2");

            // This is the success message. It runs only in the branch taken when the search-page
            // marker is found.
            global::UiPath.Core.Activities.LogMessage logNavigated = new global::UiPath.Core.Activities.LogMessage
            {
                // The escaped quotes make the VB expression text a VB string literal. Without
                // them, VB would try to read the words as code and the expression would fail to
                // compile.
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Navigated successfully to search for invoices\"")),
                Level = new System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                {
                    // Logged at Info level, above the Trace level used for the start and end
                    // messages.
                    Value = global::UiPath.Core.Activities.LogLevel.Info,
                    DisplayName = "Literal<LogLevel>",
                }),
                DisplayName = "Log Message",
            };
            Init(logNavigated, "LogMessage_3");

            // This is the IfExists branch of checkSearchPage. It holds only the success log and
            // does not change Browser.
            var navigatedSequence = new System.Activities.Statements.Sequence
            {
                Activities = {logNavigated},
                DisplayName = "Target appears - navigated to Invoices",
            };
            Init(navigatedSequence, "Sequence_4");

            // The failure message is logged at Error level before the exception is thrown. The log
            // therefore records the failure even if a caller later catches the exception.
            global::UiPath.Core.Activities.LogMessage logNotNavigated = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Could not navigate to search for invoices\"")),
                Level = new System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                {
                    Value = global::UiPath.Core.Activities.LogLevel.Error,
                    DisplayName = "Literal<LogLevel>",
                }),
                DisplayName = "Log Message",
            };
            Init(logNotNavigated, "LogMessage_4");

            // Evaluates a VB expression that creates a plain System.Exception with a fixed
            // message. The exception leaves notNavigatedSequence, the check, the card and main in
            // turn, so logEnd does not run. Callers can only tell this failure apart from other
            // exceptions by the message, because the type is the base System.Exception.
            var failNavigation = new System.Activities.Statements.Throw
            {
                Exception = new System.Activities.InArgument<System.Exception>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("new System.Exception(\"Could not navigate to Search for invoices\")")),
                DisplayName = "Throw - SE: Could not navigate to search for invoices",
            };
            Init(failNavigation, "Throw_1");

            // Order matters here: nothing after a Throw in a Sequence runs. If the throw were
            // placed first, the error log would be lost.
            var notNavigatedSequence = new System.Activities.Statements.Sequence
            {
                Activities = {logNotNavigated, failNavigation},
                DisplayName = "Target does not appear - could not navigate to Invoices",
            };
            Init(notNavigatedSequence, "Sequence_5");

            // Waits up to the shared timeout for the search-page marker and then runs IfExists or
            // IfNotExists. Both Enable flags are true, so both branches are active. Exists and
            // Result are null, so the outcome is not stored anywhere; only the branches act on it.
            // With CheckVisibility false, visibility is not part of the check.
            global::UiPath.UIAutomationNext.Activities.NCheckState checkSearchPage = new global::UiPath.UIAutomationNext.Activities.NCheckState
            {
                DelayAfter = null,
                ContinueOnError = null,
                Exists = null,
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                Mode = default(global::UiPath.UIAutomationNext.Enums.NCheckStateMode),
                CheckVisibility = false,
                IfExists = navigatedSequence,
                IfNotExists = notNavigatedSequence,
                EnableIfExists = true,
                EnableIfNotExists = true,
                DelayBefore = null,
                Target = searchPageMarkerTarget,
                InUiElement = null,
                OutUiElement = null,
                ScopeIdentifier = null,
                InScope = null,
                Version = default(global::UiPath.UIAutomationNext.Enums.NActivityVersion),
                Result = null,
                DisplayName = "Check App State 'You may'",
            };
            // Registers the check under "NCheckState_1". The ids are grouped by activity type,
            // which is why this 1 follows NClick_2.
            Init(checkSearchPage, "NCheckState_1");

            // Wraps the single state check so that it forms the third step of browserBody, after
            // both clicks.
            var verifySequence = new System.Activities.Statements.Sequence
            {
                Activities = {checkSearchPage},
                DisplayName = "Do - verify if navigation successfully",
            };
            Init(verifySequence, "Sequence_3");

            // Runs the menu click, then the link click, then the verification. Each step depends
            // on the page state that the one before it produced. This sequence becomes the card's
            // body through cardBody.
            var browserBody = new System.Activities.Statements.Sequence
            {
                Activities = {clickInvoicesMenu, clickSearchForInvoice, verifySequence},
                DisplayName = "Do - navigate to search for invoice",
            };
            Init(browserBody, "Sequence_2");

            // The card runs its body through this delegate and passes in a value bound to
            // WSSessionData. browserBody does not read that value. This node has no Init call, so
            // it gets no entry in IdRefDictionary.
            var cardBody = new System.Activities.ActivityAction<System.Object>()
            {
                Argument = new System.Activities.DelegateInArgument<System.Object>()
                {
                    Name = "WSSessionData",
                },
                DisplayName = "ActivityAction`1",
                Handler = browserBody,
            };

            // The start message is logged at Trace level. It is the first step of main and runs
            // before the home-page workflow is invoked.
            global::UiPath.Core.Activities.LogMessage logStart = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Start navigating to search for invoice\"")),
                Level = new System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                {
                    Value = global::UiPath.Core.Activities.LogLevel.Trace,
                    DisplayName = "Literal<LogLevel>",
                }),
                DisplayName = "Log Message",
            };
            Init(logStart, "LogMessage_1");

            // A single string serves both as the dictionary key, which names the invoked
            // workflow's argument, and as the VB expression text, which names this activity's
            // Browser argument. Both names must therefore stay identical, or the string must be
            // split in two.
            var browserArgumentName = "Browser";
            // Used in the same two ways as browserArgumentName: it is the invoked workflow's
            // argument name, and it is the expression that reads this activity's int
            // TimeoutDesired.
            var timeoutDesiredArgumentName = "TimeoutDesired";
            // Runs the home-page workflow from the UiPath.VelriRen assembly. Browser is passed by
            // reference, so any element that workflow writes to Browser is what the card later
            // receives through InUiElement. Timeout and ContinueOnError are null, and an exception
            // from the invoked workflow stops main before the card runs.
            global::UiPath.Core.Activities.InvokeWorkflowFile navigateToHome = new global::UiPath.Core.Activities.InvokeWorkflowFile
            {
                // The doubled backslash in C# produces a single backslash, giving a path relative
                // to the project.
                WorkflowFileName = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>
                {
                    Value = "Navigation\\Navigate to home page.xaml",
                    DisplayName = "Literal<String>",
                }),
                TargetSession = default(global::UiPath.Core.Activities.InvokeWorkflowTargetSession),
                UnSafe = false,
                AssemblyName = "UiPath.VelriRen",
                ContinueOnError = null,
                Timeout = null,
                Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
                {
                    {browserArgumentName, new System.Activities.InOutArgument<global::UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Core.UiElement>()
                    {
                        // A VisualBasicReference is an assignable location, not just a value. That
                        // is what lets the invoked workflow's writes to its Browser argument flow
                        // back into this activity's Browser.
                        ExpressionText = browserArgumentName,
                        DisplayName = "VisualBasicReference<UiElement>",
                    })},
                    {timeoutDesiredArgumentName, new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(timeoutDesiredArgumentName))},
                },
                LogEntry = null,
                LogExit = null,
                ArgumentsVariable = null,
                Level = null,
                DisplayName = "Invoke Navigate to home page workflow",
            };
            // Registered as "InvokeWorkflowFile_1". The call runs after logStart and before
            // useBrowser, following main's Activities order.
            Init(navigateToHome, "InvokeWorkflowFile_1");

            // Attaches to the element held in Browser and runs cardBody inside it, using the
            // shared timeout. When the card completes, it writes the element back to Browser
            // through OutUiElement. WindowResize None leaves the window size as it is. An
            // exception from the body, such as failNavigation, passes out through the card.
            global::UiPath.UIAutomationNext.Activities.NApplicationCard useBrowser = new global::UiPath.UIAutomationNext.Activities.NApplicationCard
            {
                // ScopeGuid below must equal clickInvoicesMenu's ScopeIdentifier.
                OCREngine = null,
                Body = cardBody,
                TargetApp = null,
                ContinueOnError = null,
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                InUiElement = new System.Activities.InArgument<global::UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Core.UiElement>("Browser")),
                OutUiElement = new System.Activities.OutArgument<global::UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Core.UiElement>()
                {
                    // This reference targets the same Browser argument that InUiElement reads, so
                    // the card's output replaces the caller's element.
                    ExpressionText = "Browser",
                    DisplayName = "VisualBasicReference<UiElement>",
                }),
                InteractionMode = default(global::UiPath.UIAutomationNext.Enums.NInteractionMode),
                AttachMode = default(global::UiPath.UIAutomationNext.Enums.NAppAttachMode),
                OpenMode = null,
                CloseMode = null,
                WindowResize = global::UiPath.UIAutomationNext.Enums.NWindowResize.None,
                UserDataFolderMode = null,
                UserDataFolderPath = null,
                IsIncognito = null,
                WebDriverMode = null,
                Version = default(global::UiPath.UIAutomationNext.Enums.NApplicationCardVersion),
                ScopeGuid = scopeIdentifier,
                ConnectionId = null,
                ConnectionName = null,
                IsAuthenticationRequired = false,
                DisplayName = "Use Application/Browser 'Dashboard'",
            };
            // Registered as "NApplicationCard_1"; cardBody, which it holds, has no id of its own.
            Init(useBrowser, "NApplicationCard_1");

            // The end message at Trace level. It runs only after useBrowser completes without an
            // exception.
            global::UiPath.Core.Activities.LogMessage logEnd = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"End navigating to search for invoice\"")),
                Level = new System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                {
                    Value = global::UiPath.Core.Activities.LogLevel.Trace,
                    DisplayName = "Literal<LogLevel>",
                }),
                DisplayName = "Log Message",
            };
            Init(logEnd, "LogMessage_2");

            // Root of the tree. It runs logStart, the home-page workflow, the browser card and
            // logEnd in that order, and stops at the first exception.
            var main = new System.Activities.Statements.Sequence
            {
                Activities = {logStart, navigateToHome, useBrowser, logEnd},
                DisplayName = "Navigate_to_search_for_invoice",
            };
            // The root is registered last, under "Sequence_1", because it can only be built after
            // all of its children.
            Init(main, "Sequence_1");

            // The runtime uses this sequence as the body of the activity for this build.
            return main;
        }

        /// <summary>
        /// Works like Init but records into the constructor seed that every later build copies. It
        /// returns the node unchanged so the call can wrap an expression inside an initializer.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException for a node that is already present and
            // ArgumentNullException for a null node.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Records the id for a node in the current build's dictionary. It returns the node
        /// unchanged so it can wrap an expression; the calls in GetImplementation ignore the return
        /// value.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Throws ArgumentException if the node is already a key. That happens when the same
            // activity is passed twice in one build, or when a node already placed in the seed by
            // InitFromConstructor is passed again. A null node throws ArgumentNullException.
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        #endregion
    }
}
