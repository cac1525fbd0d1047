/*
 * Builds a Windows Workflow activity tree that goes to the ACME dashboard. Inside a browser scope
 * bound to the in/out Browser argument, it clicks the menu's Home link and waits for the
 * dashboard's Welcome heading, then either logs success or logs an error and throws. The
 * constructor sets the VB namespaces and assembly references the expressions need, registers the
 * compiled expression root, and sets Implementation to GetImplementation, so the tree is built
 * only when the runtime asks for it. GetImplementation creates leaves first, nests them outward
 * into sequences, and registers each node with Init under a fixed id.
 */
using System;
using System.Activities;
using System.Linq;

namespace UiPath_VelriRen.Navigation
{
    /// <summary>
    /// Browsable with this category and display name, the activity is listed in the designer under
    /// the project's Navigation group as "Navigate to home page".
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen.Navigation")]
    [System.ComponentModel.DisplayNameAttribute("Navigate to home page")]
    public class Navigate_to_home_page : System.Activities.Activity
    {
        #region Properties

        /// <summary>
        /// RequiredArgument makes workflow validation report an error when the caller leaves this
        /// argument unbound; it feeds every timeout through the VB text built in GetImplementation.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<int> TimeoutDesired { get; set; }

        /// <summary>
        /// In/out because the browser scope reads Browser as its input element and writes its
        /// output element back to it, so the caller's variable is updated.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public InOutArgument<global::UiPath.Core.UiElement> Browser { get; set; }

        /// <summary>
        /// Created empty in the constructor; the shown code adds nothing to it, and
        /// GetImplementation uses it only as the seed for IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Maps each activity object of the current tree to its id string, and is replaced on every
        /// GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        #endregion


        #region Constructors

        public Navigate_to_home_page()
        {
            // Must exist before the runtime calls GetImplementation, which copies it.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>
            {
                "Microsoft.VisualBasic", "System", "System.Activities", "System.Activities.Statements",
                "UiPath.Core", "UiPath.Core.Activities", "UiPath.UIAutomationNext.Activities", "UiPath.UIAutomationNext.Enums",
            });
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new[]
            {
                "Microsoft.VisualBasic", "System", "System.Private.CoreLib", "UiPath.System.Activities",
                "UiPath.UiAutomation.Activities", "UiPath.Workflow",
            }.Select(name => new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName(name) }).ToList());
            // Assigning the delegate defers building the tree; nothing is created here.
            Implementation = new System.Func<System.Activities.Activity>(GetImplementation);
            // Registered as the compiled expression root, against which the runtime evaluates the
            // VB texts used in GetImplementation, such as "Browser" and the timeout conversion.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_a819.Navigate_to_home_page_Expressions(this));
        }

        #endregion


        #region Workflow

        /// <summary>
        /// A trace log, then inside the browser scope a click on the menu's Home link and a check
        /// for the dashboard greeting, then a final trace log.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A fresh copy per call, so Init's additions never change ConstructorIdRefDictionary
            // and a rebuilt tree does not inherit entries from an earlier one.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // One VB text shared by the click, the check and the scope, evaluated at run time; for
            // example, TimeoutDesired 5 gives 5.0.
            var timeoutExpression = "Convert.ToDouble(TimeoutDesired)";
            // The click's ScopeIdentifier and the scope's ScopeGuid both take this value, which
            // pairs the click with this scope; change them together.
            var scopeIdentifier = "0f3c5be2-7a51-4c0e-9d36-5b8e2c1a4d70";

            // The Home link of the menu that every signed-in page carries, so the scope takes any
            // ACME page title.
            var homeLinkTarget = new global::UiPath.UIAutomationNext.TargetAnchorable()
            {
                ScopeSelectorArgument = "<html title='ACME System 1 - *' />",
                FullSelectorArgument = "<webctrl aaname='Home' parentid='dashmenu' tag='A' />",
                FuzzySelectorArgument = "<webctrl aaname='Home' parentid='dashmenu' tag='A' type='' check:text='Home' />",
                SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector,
                ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Link,
                FriendlyName = "'Home'",
            };
            var homePageMarkerTarget = new global::UiPath.UIAutomationNext.TargetAnchorable()
            {
                // Only the Dashboard title matches here, and the heading's wildcard stands for the
                // signed-in user's name, as in "Welcome, <name> to System 1.", so any user's
                // dashboard counts.
                ScopeSelectorArgument = "<html title='ACME System 1 - Dashboard' />",
                FullSelectorArgument = "<webctrl tag='H1' aaname='Welcome, * to System 1.' />",
                FuzzySelectorArgument = "<webctrl tag='H1' aaname='Welcome, * to System 1.' type='' check:text='Welcome,*to System 1.' />",
                SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector,
                ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Any,
                FriendlyName = "'Welcome'",
            };

            // A missing Home link (no one signed in) goes on to the check, which reports it.
            global::UiPath.UIAutomationNext.Activities.NClick clickHome = new global::UiPath.UIAutomationNext.Activities.NClick
            {
                // ContinueOnError is true, so a click that fails or times out does not fault the
                // sequence and checkHomePage still runs.
                KeyModifiers = global::UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                ClickType = global::UiPath.UIAutomationNext.Enums.NClickType.Single,
                MouseButton = global::UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                ActivateBefore = true,
                Target = homeLinkTarget,
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                ContinueOnError = true,
                ScopeIdentifier = scopeIdentifier,
                DisplayName = "Click 'Home'",
            };
            // Ids are fixed strings, and Init's Dictionary.Add throws if the same node object is
            // registered twice in one build.
            Init(clickHome, "NClick_1");

            global::UiPath.Core.Activities.LogMessage logNavigated = new global::UiPath.Core.Activities.LogMessage
            {
                // The escaped quotes make the VB text a string literal; without them it would be
                // read as a variable name.
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Navigated to Home successfully\"")),
                Level = global::UiPath.Core.Activities.LogLevel.Info,
                DisplayName = "Log Message",
            };
            Init(logNavigated, "LogMessage_3");

            global::UiPath.Core.Activities.LogMessage logNotNavigated = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Could not navigate to Home successfully\"")),
                Level = global::UiPath.Core.Activities.LogLevel.Error,
                DisplayName = "Log Message",
            };
            Init(logNotNavigated, "LogMessage_4");

            // The VB text builds a new exception each time the activity runs.
            var failNavigation = new System.Activities.Statements.Throw
            {
                Exception = new System.Activities.InArgument<System.Exception>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("new System.Exception(\"Could not navigate to home\")")),
                DisplayName = "Throw - SE: Could not navigate to home",
            };
            Init(failNavigation, "Throw_1");

            // The log comes before the throw; in the other order the error message would never be
            // written.
            var notNavigatedSequence = new System.Activities.Statements.Sequence
            {
                Activities = {logNotNavigated, failNavigation},
                DisplayName = "Target does not appear - could not navigate to Home",
            };
            Init(notNavigatedSequence, "Sequence_4");

            // WaitAppear waits up to the timeout for the Welcome heading, then runs IfExists when
            // it is found and IfNotExists when it is not; both branches are enabled, so either
            // outcome runs its activity.
            global::UiPath.UIAutomationNext.Activities.NCheckState checkHomePage = new global::UiPath.UIAutomationNext.Activities.NCheckState
            {
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                Mode = global::UiPath.UIAutomationNext.Enums.NCheckStateMode.WaitAppear,
                IfExists = logNavigated,
                IfNotExists = notNavigatedSequence,
                EnableIfExists = true,
                EnableIfNotExists = true,
                Target = homePageMarkerTarget,
                DisplayName = "Check App State 'Welcome'",
            };
            Init(checkHomePage, "NCheckState_1");

            // The click must come first, because the check waits for the page that the click
            // opens.
            var browserBody = new System.Activities.Statements.Sequence
            {
                Activities = {clickHome, checkHomePage},
                DisplayName = "Do - navigate to home page",
            };
            Init(browserBody, "Sequence_2");

            global::UiPath.Core.Activities.LogMessage logStart = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Start navigating to Home\"")),
                Level = global::UiPath.Core.Activities.LogLevel.Trace,
                DisplayName = "Log Message",
            };
            Init(logStart, "LogMessage_1");

            // The body is an ActivityAction whose argument is named WSSessionData; its handler is
            // the click-then-check sequence.
            global::UiPath.UIAutomationNext.Activities.NApplicationCard useBrowser = new global::UiPath.UIAutomationNext.Activities.NApplicationCard
            {
                // The handler does not read WSSessionData; the argument is only the shape the
                // scope's Body requires.
                Body = new System.Activities.ActivityAction<System.Object>()
                {
                    Argument = new System.Activities.DelegateInArgument<System.Object>() { Name = "WSSessionData" },
                    DisplayName = "ActivityAction`1",
                    Handler = browserBody,
                },
                Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression)),
                InUiElement = new System.Activities.InArgument<global::UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Core.UiElement>("Browser")),
                OutUiElement = new System.Activities.OutArgument<global::UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Core.UiElement>("Browser")),
                WindowResize = global::UiPath.UIAutomationNext.Enums.NWindowResize.None,
                ScopeGuid = scopeIdentifier,
                DisplayName = "Use Application/Browser 'Home'",
            };
            // Registered after browserBody and its children, following the leaves-first order the
            // whole method uses.
            Init(useBrowser, "NApplicationCard_1");

            global::UiPath.Core.Activities.LogMessage logEnd = new global::UiPath.Core.Activities.LogMessage
            {
                Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"End navigating to Home\"")),
                Level = global::UiPath.Core.Activities.LogLevel.Trace,
                DisplayName = "Log Message",
            };
            Init(logEnd, "LogMessage_2");

            // logEnd runs only if the scope completes, since a throw from the not-navigated branch
            // ends the sequence before it.
            var main = new System.Activities.Statements.Sequence
            {
                Activities = {logStart, useBrowser, logEnd},
                DisplayName = "Navigate_to_home_page",
            };
            Init(main, "Sequence_1");

            // The same tree is returned to the runtime as the implementation of this activity.
            return main;
        }

        /// <summary>
        /// Returns the node so a call could be chained; every shown caller ignores the result.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException on a duplicate key, so each activity object
            // may be registered only once per IdRefDictionary.
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        #endregion
    }
}
