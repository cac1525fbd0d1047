/*
 * Builds a workflow activity that downloads every work item from a paged web table into the
 * ExtractedWorkItems data table. At run time it logs a start message and invokes a separate
 * navigation workflow that receives Browser and TimeoutDesired. It then attaches to the Browser
 * element and extracts the table, following a Next link from page to page and appending rows. It
 * logs an end message last. The activity tree is not built in the constructor: GetImplementation
 * builds it on demand and records each node in IdRefDictionary through Init.
 */
using System;
using System.Activities.Expressions;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using UiPath.Core;

namespace UiPath_VelriRen.Work_items
{
    /// <summary>
    /// The class has no execution logic of its own; its behavior comes entirely from the activity
    /// tree that GetImplementation returns, and these attributes only control how the activity
    /// appears in the designer.
    /// </summary>
    [Description(@"UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    [DisplayName("Download all work items")]
    [Browsable(true)]
    [Category("UiPath.VelriRen.Work_items")]
    public class Download_all_work_items : System.Activities.Activity
    {
        /// <summary>
        /// Receives the extracted rows; the extraction step binds to it by name as an in-out
        /// reference and appends the rows from each page.
        /// </summary>
        [Category("Output")]
        [System.Activities.RequiredArgument]
        public System.Activities.OutArgument<DataTable> ExtractedWorkItems { get; set; }
        /// <summary>
        /// Read as an integer by the navigation workflow, and converted to a double for the
        /// application card and extraction timeouts through the shared timeoutExpression.
        /// </summary>
        [Category("Input")]
        [System.Activities.RequiredArgument]
        public System.Activities.InArgument<int> TimeoutDesired { get; set; }
        /// <summary>
        /// In-out because two steps can replace the element: the navigation workflow receives it by
        /// reference, and the application card writes its output element back into it.
        /// </summary>
        [Category("Input/Output")]
        [System.Activities.RequiredArgument]
        public System.Activities.InOutArgument<UiElement> Browser { get; set; }

        public Download_all_work_items()
        {
            // Must exist before any InitFromConstructor call, and is copied into IdRefDictionary
            // each time the implementation is built.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // The namespaces and assembly references registered here let the Visual Basic
            // expression strings used below, such as "Browser" and the timeout conversion, resolve
            // their names.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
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
        "System.ComponentModel",
        "System.Data",
        "System.Diagnostics",
        "System.Drawing",
        "System.IO",
        "System.Linq",
        "System.Net.Mail",
        "System.Runtime.Serialization",
        "System.Windows.Markup",
        "System.Xml",
        "System.Xml.Linq",
        "System.Xml.Serialization",
        "UiPath.Core",
        "UiPath.Core.Activities",
        "UiPath.Platform.ObjectLibrary",
        "UiPath.Shared.Activities",
        "UiPath.UIAutomationNext.Activities",
        "UiPath.UIAutomationNext.Contracts",
        "UiPath.UIAutomationNext.Enums"
      });
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("mscorlib"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("PresentationCore"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("PresentationFramework"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Activities"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Collections"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Core"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Data"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Data.Common"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Drawing"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Linq"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Memory"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Xaml"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Xml"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow"),
        },
        new AssemblyReference() {
          AssemblyName = new System.Reflection.AssemblyName("WindowsBase"),
        }});
            // The runtime calls GetImplementation to obtain the child activity tree, so each call
            // produces a fresh set of child activities.
            this.Implementation = GetImplementation;
            // The Visual Basic expression strings in GetImplementation are evaluated through this
            // compiled expression root, so their text has to stay in step with what that root was
            // built for.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_1bc9.Download_all_work_items_Expressions(this));
        }
        #region

        System.Activities.Activity GetImplementation()
        {
            // Each build starts from a copy of the constructor's entries, so registrations from an
            // earlier build are discarded and the constructor map itself is never changed by Init.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);

            // Both targets below use this same screenshot file name.
            const string informativeScreenshot = "dbc4191de7c1ba26371a94e9b0f00a05.png";
            // Both targets look only inside a page whose title is exactly this text.
            // A change to the page title stops both from matching.
            const string scopeSelector = "<html title='ACME System 1 - Work Items' />";
            // Selects the table element inside the page matched by scopeSelector.
            const string tableSelector = "<webctrl tag='TABLE' />";
            // The link that opens the next page of work items; the last page has none.
            const string nextLinkSelector = "<webctrl tag='A' aaname='Next' />";
            // The two targets carry identical reference and content hash values.
            const string targetReference = "R-tCXHHCf02Oi2KphFNhyQ/SUt8Zeuo-EW6HjlhsYp2XA";
            const string targetContentHash = "yq2ffpMAqUilKmvI9mBegA";
            // Evaluated at run time as Visual Basic, so a TimeoutDesired of 30 becomes the double
            // 30.0; the card and the extraction both use this text.
            const string timeoutExpression = "Convert.ToDouble(TimeoutDesired)";
            // The application card's ScopeGuid and the extraction's ScopeIdentifier both take this
            // value, which ties the extraction to its enclosing card; changing one without the
            // other breaks that link.
            const string scopeGuid = "74dd9dd4-8b4b-4bbf-8878-6060a40b4ad4";

            // Describes the Next link that the extraction clicks to reach the following page.
            // SearchSteps is Selector, so the link is located by the selector pair alone.
            var nextLink = new UiPath.UIAutomationNext.TargetAnchorable()
            {
                Visibility = default(UiPath.UIAutomationNext.Enums.NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = informativeScreenshot,
                ScopeSelectorArgument = new System.Activities.InArgument<string>(scopeSelector),
                SelectionStrategy = default(UiPath.UIAutomationNext.Enums.SelectorStrategy),
                PositioningType = default(UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(UiPath.UIAutomationNext.Enums.NTargetVersion),
                Guid = "64484b45-9765-400c-a348-ff1d5af0abc6",
                FullSelectorArgument = new System.Activities.InArgument<string>(nextLinkSelector),
                SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector,
                TargetType = default(UiPath.UIAutomationNext.Enums.TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                DesignTimeRectangle = new System.Drawing.Rectangle(534, 286, 848, 363),
                IsNativeTextCaseSensitive = false,
                ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Link,
                Accuracy = 0.8,
                CvType = default(UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                FriendlyName = "'Next'",
                Reference = targetReference,
                ContentHash = targetContentHash,
            };

            // Describes the table to extract. It shares every setting with nextLink except its
            // Guid, selector, element type and friendly name.
            var tableTarget = new UiPath.UIAutomationNext.TargetAnchorable()
            {
                Visibility = default(UiPath.UIAutomationNext.Enums.NElementVisibility),
                IsResponsive = false,
                InformativeScreenshot = informativeScreenshot,
                ScopeSelectorArgument = new System.Activities.InArgument<string>(scopeSelector),
                SelectionStrategy = default(UiPath.UIAutomationNext.Enums.SelectorStrategy),
                PositioningType = default(UiPath.UIAutomationNext.Enums.NPositioningMatchType),
                DesignTimeScaleFactor = 0d,
                Version = default(UiPath.UIAutomationNext.Enums.NTargetVersion),
                Guid = "be3c7067-fef1-4a9c-a89f-256e3465c197",
                FullSelectorArgument = new System.Activities.InArgument<string>(tableSelector),
                SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector,
                TargetType = default(UiPath.UIAutomationNext.Enums.TargetType),
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                DesignTimeRectangle = new System.Drawing.Rectangle(534, 286, 848, 363),
                IsNativeTextCaseSensitive = false,
                ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Table,
                Accuracy = 0.8,
                CvType = default(UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                FriendlyName = "'Extract Table Data'",
                Reference = targetReference,
                ContentHash = targetContentHash,
            };

            // Reads the table on the current page, clicks nextLink, and repeats. AppendResults set
            // to true adds each page's rows to the table instead of replacing it. DataTable is an
            // in-out reference to ExtractedWorkItems, so that table receives the combined result.
            var extractData = new UiPath.UIAutomationNext.Activities.NExtractData()
            {
                DataTable = new System.Activities.InOutArgument<DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<DataTable>("ExtractedWorkItems")),
                ExtractMetadata = new System.Activities.InArgument<string>("<extract-table get_columns_name='1' get_empty_columns='1' columns_name_source='Longest' />"),
                LimitExtractionTo = default(UiPath.UIAutomationNext.Models.ExtractData.LimitType),
                MaximumResults = new System.Activities.InArgument<int>(0),
                NextLink = nextLink,
                InteractionMode = default(UiPath.UIAutomationNext.Enums.NChildInteractionMode),
                DelayBetweenPages = null,
                AppendResults = true,
                InUiElement = null,
                OutUiElement = null,
                ExtractDataSettings = null,
                Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)),
                DelayAfter = null,
                DelayBefore = null,
                Target = tableTarget,
                ContinueOnError = new System.Activities.InArgument<bool>(true),
                ScopeIdentifier = scopeGuid,
                InScope = null,
                Version = default(UiPath.UIAutomationNext.Enums.NActivityVersion),
                DisplayName = "Extract Table Data 'Extract Table Data'",
            };

            // Exists only to hold the extraction step as the handler of the application card's
            // body.
            var extractSequence = new System.Activities.Statements.Sequence()
            {
                DisplayName = "Do - extract work items",
            };
            // Init registers the node under its id string and returns that same object, so the
            // cast is safe.
            extractSequence.Activities.Add((System.Activities.Activity)Init(extractData, "NExtractData_2"));

            // The application card runs this action as its body. The handler receives one object
            // argument named WSSessionData, and the extraction sequence is the handler.
            var body = new System.Activities.ActivityAction<object>()
            {
                Argument = new System.Activities.DelegateInArgument<object>() { Name = "WSSessionData" },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(extractSequence, "Sequence_2"),
            };

            // The root sequence runs its children in the order they are added: start log,
            // navigation, application card, end log.
            var mainSequence = new System.Activities.Statements.Sequence()
            {
                DisplayName = "Download_all_work_items",
            };

            // The inner escaped quotes make the Visual Basic expression a string literal, so the
            // logged message is exactly that text.
            var startMessage = new UiPath.Core.Activities.LogMessage()
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Start downloading work items\"")),
                Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(UiPath.Core.Activities.LogLevel.Info),
                DisplayName = "Log Message",
            };
            // Registered as LogMessage_1; each Init id string must differ from the others added in
            // the same build.
            mainSequence.Activities.Add((System.Activities.Activity)Init(startMessage, "LogMessage_1"));

            // Runs the navigation workflow from the path relative to the project. It must run
            // before the card, because both targets match only inside a page that has the
            // work-items title. The dictionary keys must match the argument names of the invoked
            // workflow.
            var navigate = new UiPath.Core.Activities.InvokeWorkflowFile()
            {
                WorkflowFileName = new System.Activities.InArgument<string>("Navigation\\Navigate to work items.xaml"),
                TargetSession = default(UiPath.Core.Activities.InvokeWorkflowTargetSession),
                UnSafe = false,
                AssemblyName = "UiPath.VelriRen",
                ContinueOnError = null,
                Timeout = null,
                Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>()
                {
                    { "Browser", new System.Activities.InOutArgument<UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiElement>("Browser")) },
                    { "TimeoutDesired", new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("TimeoutDesired")) },
                },
                LogEntry = null,
                LogExit = null,
                ArgumentsVariable = null,
                Level = null,
                DisplayName = "Invoke Navigate to work items workflow",
            };
            // Added before the application card so that navigation has completed when the card
            // starts.
            mainSequence.Activities.Add((System.Activities.Activity)Init(navigate, "InvokeWorkflowFile_1"));

            // Attaches to the element held in Browser rather than to a TargetApp description, and
            // uses simulated input by default for the activities inside it. It then runs body,
            // which performs the extraction.
            var applicationCard = new UiPath.UIAutomationNext.Activities.NApplicationCard()
            {
                OCREngine = null,
                Body = body,
                TargetApp = null,
                ContinueOnError = null,
                Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)),
                InUiElement = new System.Activities.InArgument<UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiElement>("Browser")),
                OutUiElement = new System.Activities.OutArgument<UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiElement>("Browser")),
                InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate,
                AttachMode = default(UiPath.UIAutomationNext.Enums.NAppAttachMode),
                OpenMode = null,
                CloseMode = null,
                WindowResize = default(UiPath.UIAutomationNext.Enums.NWindowResize),
                UserDataFolderMode = null,
                UserDataFolderPath = null,
                IsIncognito = null,
                WebDriverMode = null,
                Version = default(UiPath.UIAutomationNext.Enums.NApplicationCardVersion),
                ScopeGuid = scopeGuid,
                ConnectionId = null,
                ConnectionName = null,
                IsAuthenticationRequired = false,
                DisplayName = "Use Application/Browser 'Work Items'",
            };
            // Added after navigation so the card attaches only once the work-items page has been
            // reached.
            mainSequence.Activities.Add((System.Activities.Activity)Init(applicationCard, "NApplicationCard_1"));

            // Logged after the card has finished. Because the extraction continues on error, this
            // message also appears when extraction fails.
            var endMessage = new UiPath.Core.Activities.LogMessage()
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"End downloading work items\"")),
                Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(UiPath.Core.Activities.LogLevel.Info),
                DisplayName = "Log Message",
            };
            // Logged last, after every other child of mainSequence has finished.
            mainSequence.Activities.Add((System.Activities.Activity)Init(endMessage, "LogMessage_2"));

            // The root node is registered like every child before the tree is returned to the
            // runtime.
            return (System.Activities.Statements.Sequence)Init(mainSequence, "Sequence_1");
        }
        /// <summary>
        /// Holds the node-to-id entries recorded by InitFromConstructor; each build of the
        /// implementation starts from a copy of it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Registers a node created during construction and returns the same object, so it can wrap
        /// an expression inline. A second call with the same node throws, because Dictionary.Add
        /// rejects duplicate keys.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Replaced with a new copy on each call to GetImplementation, so it holds only the
        /// constructor entries plus the nodes created in the latest build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Records the node under its id string and hands the same object back, which is why every
        /// call site casts the result. Registering the same node twice in one build throws, because
        /// Dictionary.Add rejects duplicate keys.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
        #endregion
    }
}
