/*
 * Defines a workflow activity that resets test data through a web page and runs as one sequence
 * built on demand. It logs a start message and invokes a separate navigation workflow, passing the
 * same Browser and TimeoutDesired values. It then attaches to the element held in Browser, clicks
 * a button on the page, and waits up to twice the timeout for an OK button in a dialog. If the
 * button appears, it logs success and clicks OK; if not, it logs an error and throws, which skips
 * the final log. Browser goes in and back out of both the invoked workflow and the attachment, so
 * each later step sees the element the earlier one handed back. Every node is registered with an
 * id through Init into IdRefDictionary, which GetImplementation recreates before each build.
 */
using System;
using System.Collections.Generic;
using System.Linq;

using System.Activities;
using System.Activities.Expressions;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Net.Mail;
using System.Runtime.InteropServices;
using System.Windows.Markup;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;
using UiPath_VelriRen.User_Options;
using UiPath_VelriRen.Navigation;
using UiPath_VelriRen;

namespace UiPath_VelriRen.User_Options
{
    /// <summary>
    /// Workflow activity that resets the test data of the test web application through its reset
    /// page and confirms the result dialog. Fails with an exception when no confirmation appears.
    /// </summary>
    [DisplayName("Reset test data")]
    [Description("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    [Category("UiPath.VelriRen.User_Options")]
    [Browsable(true)]
    public class Reset_test_data : global::System.Activities.Activity
    {
        #pragma warning disable

        #line hidden
        /// <summary>
        /// Base wait time used by navigation, the attach and the click; the dialog wait is twice
        /// this value. It is passed straight to the timeout properties, so its unit is theirs.
        /// </summary>
        [RequiredArgument]
        [Category("Input")]
        public InArgument<Int32> TimeoutDesired { get; set; }

        /// <summary>
        /// Browser element that is both used and handed back; required, so the workflow cannot run
        /// without one.
        /// </summary>
        [RequiredArgument]
        [Category("Input/Output")]
        public InOutArgument<UiElement> Browser { get; set; }
        #line default
        #pragma warning restore

        #region Constructors
        /// <summary>Constructs the current type.</summary>
        public Reset_test_data()
        {
            // Must be created before any node is registered during construction.
            this.ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<global::System.Object, global::System.String>();
            // Namespaces that the Visual Basic expressions in this tree can use without qualifying
            // names.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<System.String>() { "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Runtime.InteropServices", "System.Runtime.Serialization", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "UiPath.Platform.ObjectLibrary", "UiPath.Shared.Activities", "UiPath.UIAutomationNext.Activities", "UiPath.UIAutomationNext.Contracts", "UiPath.UIAutomationNext.Enums" });
            // Assemblies that the Visual Basic expressions in this tree resolve their types from.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>()
            {
                // Each entry builds an AssemblyName from a bare string, so it carries only a
                // simple name, with no version, culture or public key token. Types used by the
                // Visual Basic expressions in this class, such as UiElement and LogLevel, come
                // from assemblies in this list. A new expression that needs a type from an
                // assembly not listed here has no entry to resolve it from.
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
                new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }
            });
            // The tree is built lazily through GetImplementation rather than in the constructor,
            // so each call yields fresh activity instances with their own ids.
            this.Implementation = GetImplementation;
            // Points the compiled-expression lookup at the generated expressions class, so the
            // Visual Basic strings in this tree are run from precompiled code; changing an
            // expression text here without rebuilding that class leaves them out of step.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new global::Namespace_7302.Reset_test_data_Expressions(this));
        }
        #endregion


        #region Implementation

        /// <summary>
        /// Builds the activity tree: log start, navigate, click reset, wait for and confirm the
        /// dialog, log end.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Copies the constructor's id map so ids registered while building one tree start from
            // the same base; Init throws on a node already in the map, so a shared dictionary
            // would fail on a second build.
            this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<global::System.Object, global::System.String>(this.ConstructorIdRefDictionary);
            // The whole tree is one nested object-initializer expression. Init registers each node
            // and returns it typed as object, which is why every Init call is wrapped in a cast
            // back to the node's own type. C# evaluates the inner Init calls while it builds each
            // parent's initializer, so children are registered before their parents and Sequence_1
            // is the last id added. The four top-level steps run in order, and an exception from
            // any of them skips the steps after it.
            return (global::System.Activities.Statements.Sequence)Init(new global::System.Activities.Statements.Sequence
            {
                // This name is only a label for the root sequence and matches the class name.
                // Nothing in this class reads it back, so changing it does not change which steps
                // run.
                DisplayName = "Reset_test_data",
                Activities = 
                {
                    (global::UiPath.Core.Activities.LogMessage)Init(new global::UiPath.Core.Activities.LogMessage
                    {
                        // Opening log marks the start; paired with the closing log, which is
                        // reached only when the reset succeeded.
                        Level = new global::System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>
                        {
                            // A Literal holds a fixed value that needs no expression evaluation.
                            // The message on the next property is a VisualBasicValue, which is a
                            // text expression resolved through the compiled-expression root set in
                            // the constructor.
                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                            {
                                // The start and end messages use Info, while the failure branch
                                // further down uses Error. A log filtered to Error and above
                                // therefore shows the failure but neither of the two markers
                                // around it.
                                Value = global::UiPath.Core.Activities.LogLevel.Info,
                                DisplayName = "Literal<LogLevel>"
                            }
                        },
                        Message = new global::System.Activities.InArgument<global::System.Object>( (global::System.Activities.Activity<global::System.Object>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>("\"Start resetting test data\"") ),
                        DisplayName = "Log Message"
                    }, "LogMessage_1"),
                    (global::UiPath.Core.Activities.InvokeWorkflowFile)Init(new global::UiPath.Core.Activities.InvokeWorkflowFile
                    {
                        // Navigation runs in a separate workflow that first gets the browser to
                        // the reset page; the click that follows has no navigation of its own and
                        // relies on it.
                        WorkflowFileName = new global::System.Activities.InArgument<global::System.String>
                        {
                            // The file name is a literal, so it is fixed when the tree is built
                            // and cannot be chosen per run through an argument. The doubled
                            // backslash is the C# escape for a single path separator.
                            Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                            {
                                // Because the name is a plain string, nothing in this class checks
                                // that the file exists or that it declares the Browser and
                                // TimeoutDesired arguments passed below. A renamed file or
                                // argument only shows up when this step runs.
                                Value = "Navigation\\Navigate to reset test data.xaml",
                                DisplayName = "Literal<String>"
                            }
                        },
                        TargetSession = global::UiPath.Core.Activities.InvokeWorkflowTargetSession.Current,
                        UnSafe = false,
                        AssemblyName = "UiPath.VelriRen",
                        ContinueOnError = null,
                        Timeout = null,
                        Arguments = 
                        {
                            { "Browser", new global::System.Activities.InOutArgument<global::UiPath.Core.UiElement>{ Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Core.UiElement>
                            {
                                // Browser is passed as an in/out reference rather than a value.
                                // Whatever element the invoked workflow leaves in its Browser
                                // argument is written back into this activity's Browser before the
                                // attachment step reads it. TimeoutDesired, the next entry, goes
                                // in as a plain Int32 value and is not written back.
                                ExpressionText = "Browser",
                                DisplayName = "VisualBasicReference<UiElement>"
                            } } },
                            { "TimeoutDesired", new global::System.Activities.InArgument<global::System.Int32>( (global::System.Activities.Activity<global::System.Int32>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Int32>("TimeoutDesired") ) }
                        },
                        LogEntry = null,
                        LogExit = null,
                        ArgumentsVariable = null,
                        Level = null,
                        DisplayName = "Invoke Navigate to reset test data workflow"
                    }, "InvokeWorkflowFile_1"),
                    (global::UiPath.UIAutomationNext.Activities.NApplicationCard)Init(new global::UiPath.UIAutomationNext.Activities.NApplicationCard
                    {
                        // This property is left null, like OpenMode, CloseMode and TargetApp
                        // further down, so it is not set for this card. The card gets its window
                        // from the Browser element passed in InUiElement, and AttachMode
                        // SingleWindow is the only attach setting given.
                        OCREngine = null,
                        Body = new global::System.Activities.ActivityAction<global::System.Object>
                        {
                            // The body is an ActivityAction with one object argument, which the
                            // card supplies when it runs the handler. Inside the handler, that
                            // value is reachable under the name set on the next line.
                            Argument = new global::System.Activities.DelegateInArgument<global::System.Object>
                            {
                                // Visual Basic expressions inside the handler would refer to the
                                // delegate argument by this name. Renaming it means changing any
                                // expression that uses the old name.
                                Name = "WSSessionData"
                            },
                            DisplayName = "ActivityAction`1",
                            Handler = 
                            (global::System.Activities.Statements.Sequence)Init(new global::System.Activities.Statements.Sequence
                            {
                                // The handler holds two steps in order: the click on the page
                                // button, then the state check that waits for the dialog. Because
                                // the check comes second, its wait starts only after the click has
                                // returned, and a click that fails ends the handler before any
                                // wait.
                                DisplayName = "Do - reset test data",
                                Activities = 
                                {
                                    (global::UiPath.UIAutomationNext.Activities.NClick)Init(new global::UiPath.UIAutomationNext.Activities.NClick
                                    {
                                        // The three input literals that start here fix the press
                                        // itself: no modifier key, one press, and the left button.
                                        // None of them is tied to an argument, so only
                                        // TimeoutDesired varies between runs.
                                        KeyModifiers = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                                        {
                                            // The value is wrapped in a Literal inside an
                                            // InArgument, the same pattern every fixed option in
                                            // this tree uses. Expressions are kept for values that
                                            // depend on arguments, such as the timeouts.
                                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                                            {
                                                // None means no key such as Ctrl or Shift is held
                                                // while the button is pressed.
                                                Value = global::UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                                                DisplayName = "Literal<NKeyModifiers>"
                                            }
                                        },
                                        ClickType = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NClickType>
                                        {
                                            // The click type is set the same way as the modifier
                                            // above, as a fixed literal with no link to the
                                            // workflow's arguments.
                                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NClickType>
                                            {
                                                // Single sends one press and release, so the button
                                                // is activated once per run of this step.
                                                Value = global::UiPath.UIAutomationNext.Enums.NClickType.Single,
                                                DisplayName = "Literal<NClickType>"
                                            }
                                        },
                                        MouseButton = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                                        {
                                            // The OK click further down uses the same literal for
                                            // its button choice, so both clicks press the same
                                            // mouse button.
                                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                                            {
                                                // Left is the primary button, the one a user would
                                                // press to activate the reset button.
                                                Value = global::UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                                                DisplayName = "Literal<NMouseButton>"
                                            }
                                        },
                                        CursorMotionType = null,
                                        VerifyOptions = null,
                                        AlterIfDisabled = null,
                                        ActivateBefore = new global::System.Activities.InArgument<global::System.Boolean>
                                        {
                                            // ActivateBefore is another fixed boolean with no
                                            // argument behind it. The OK click further down sets
                                            // the same value.
                                            Expression = new global::System.Activities.Expressions.Literal<global::System.Boolean>
                                            {
                                                // True activates the target's window before the
                                                // click, so the press is not aimed at a window
                                                // sitting behind another one.
                                                Value = true,
                                                DisplayName = "Literal<Boolean>"
                                            }
                                        },
                                        InteractionMode = global::UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard,
                                        Target = new global::UiPath.UIAutomationNext.TargetAnchorable
                                        {
                                            // This target sets Visibility to None, while both OK
                                            // targets further down use Interactive. The visibility
                                            // required of the page button therefore differs from
                                            // that of the dialog button.
                                            Visibility = global::UiPath.UIAutomationNext.Enums.NElementVisibility.None,
                                            IsResponsive = false,
                                            InformativeScreenshot = "ac400e853f654f740b4929773c5a249b.png",
                                            ScopeSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // The scope selector is a literal and is matched
                                                // against the attached window each time the click
                                                // runs. BrowserURL, set below, only records where
                                                // the target was captured and is not part of the
                                                // selector strings.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // The page scope is tied to the page title, so the
                                                    // click only acts when the reset page is open in the
                                                    // attached browser.
                                                    Value = "<html title='ACME System 1 - Reset Test Data' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            BrowserURL = "https://acme-test.uipath.com/reset-test-data",
                                            SelectionStrategy = global::UiPath.UIAutomationNext.Enums.SelectorStrategy.Default,
                                            PositioningType = global::UiPath.UIAutomationNext.Enums.NPositioningMatchType.Default,
                                            DesignTimeScaleFactor = 0d,
                                            Version = global::UiPath.UIAutomationNext.Enums.NTargetVersion.V1,
                                            Guid = "456b335b-73ae-4c12-9fdb-bb3a156bcbe3",
                                            FullSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // The full selector must match on id, tag and
                                                // accessible name together. If any one of the three
                                                // changes on the page, this first search step misses
                                                // and the search falls through to the fuzzy
                                                // selector.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // The button is found by its id first; the fuzzy
                                                    // selector and then the image are tried only when
                                                    // this fails, in the order given by SearchSteps.
                                                    Value = "<webctrl id='buttonRTD' tag='BUTTON' aaname='Reset Test Data' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            FuzzySelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // The fuzzy selector repeats the id, tag and
                                                // accessible name and adds the button type and a
                                                // text check. It is the second step in SearchSteps,
                                                // tuned by FuzzyAccuracy and FuzzyMatches below.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // FuzzyAccuracy 0.5 and FuzzyMatches 100 below tune
                                                    // this fuzzy step. The image fallback, tried last,
                                                    // has its own Accuracy of 0.8.
                                                    Value = "<webctrl id='buttonRTD' tag='BUTTON' aaname='Reset Test Data' type='button' check:text='Reset Test Data' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                                            TargetType = global::UiPath.UIAutomationNext.Enums.TargetType.Target,
                                            FuzzyAccuracy = 0.5,
                                            FuzzyMatches = 100,
                                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAHAAAAAhCAYAAAABMi8ZAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAKySURBVGhD7Zo/ixRBEMX9RHe3npiY+lGMBJXDVVkD0djsMk1MTnEP/HPKaSwiKmiicvmZCQeaXGLS7pubt7wtqnW3d3CnoR48pqe6e7q6ftMTzakUqloBsHIFwMo1A3B7/1s6O9xN65cfprVLO+Ge+dzoaboz/tTSOtEU4O3dz2n9yqM0GD5Lm6NXafPm63DPDDZrk8O1vf+1pSYAz9/aSxvDJ+7EcH88uPa8+UJSU4Abk9MXJ68CTxjhc0pNASLoTgj3zgGwcgfAyh0AK3cArNydAPx1/LudOStv7LK+cP9D82xcNX735UET9/Tm4MfM2Hn95fvPxl6fp/H7Q3es9eHRcXFO1p0BtMkjydzml3EOoBrFwfpe3yL+F0C8NLxnXvNArAIgEkSc9+intLgahxiH9WSzWCodq84BXCQHPIPyig0pQNiui7YKMbwQFGum+9SazeP/cgL5eeOpwXgWReOIcY7OZ4HRLj2BJTngyrY1ZAFyDbRtDroe4mzbNSBby7+5M4BWiLFfiwIjQfZDthCMKySMx7xSgCU52OKqvTkK0Fqhadua+/T6PHd+Allg3RyKYMXicTzlxahlAC6aA+csA9DKA+jtdaUAYbQh3iPZXCHUOg7yIJUCLMkB19wcyALUde1chZZrwys/gTQS4wb4ZrLoiKOfMDhHi6fzOQ7PKQVYkgOubFtDClBzxL23fw8aasc2X/xeAOSGGGdyEMZzHJKnNA7jntLnM56DiGdagPCiOXC8B9GTAiU0iMCYE9fDVXPiC5N7aTx3AjC8OgfAyh0AK3cArNwBsHIHwModAGt27qcm/NCLX9bcSeHeeHB9L525Om6pCUD8LNr82BsQ++nJyTt940XD6OK9ty01AQiNdj6mwdbj5oiG+2ew2XrwrqV1ohmAofoUAKtWSn8AjEpiBaxbr5gAAAAASUVORK5CYII=",
                                            DesignTimeRectangle = new global::System.Drawing.Rectangle(533, 426, 108, 29),
                                            IsNativeTextCaseSensitive = false,
                                            ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Button,
                                            Accuracy = 0.8,
                                            CvType = global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.None,
                                            FriendlyName = "'Reset Test Data'",
                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/V8UW3eBkcEK-drBYh4MG-g",
                                            ContentHash = "3TmoXyGSrU-z3zsCp0EqHw"
                                        },
                                        Timeout = new global::System.Activities.InArgument<global::System.Double>( (global::System.Activities.Activity<global::System.Double>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Double>("Convert.ToDouble(TimeoutDesired)") ),
                                        DelayAfter = null,
                                        DelayBefore = null,
                                        ContinueOnError = null,
                                        InUiElement = null,
                                        OutUiElement = null,
                                        ScopeIdentifier = null,
                                        InScope = null,
                                        Version = global::UiPath.UIAutomationNext.Enums.NActivityVersion.V1,
                                        DisplayName = "Click 'Reset test data'"
                                    }, "NClick_1"),
                                    (global::UiPath.UIAutomationNext.Activities.NCheckState)Init(new global::UiPath.UIAutomationNext.Activities.NCheckState
                                    {
                                        DelayAfter = null,
                                        ContinueOnError = null,
                                        Exists = null,
                                        Timeout = new global::System.Activities.InArgument<global::System.Double>( (global::System.Activities.Activity<global::System.Double>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Double>("Convert.ToDouble(TimeoutDesired)*2") ),
                                        Mode = global::UiPath.UIAutomationNext.Enums.NCheckStateMode.WaitAppear,
                                        CheckVisibility = false,
                                        IfExists = (global::System.Activities.Statements.Sequence)Init(new global::System.Activities.Statements.Sequence
                                        {
                                            // Runs when the dialog's OK button appears within the
                                            // wait; logs success, then clicks OK to close the
                                            // dialog.
                                            DisplayName = "Target appears",
                                            Activities = 
                                            {
                                                (global::UiPath.Core.Activities.LogMessage)Init(new global::UiPath.Core.Activities.LogMessage
                                                {
                                                    // The success message is logged before OK is
                                                    // clicked, so it records that the dialog appeared,
                                                    // not that the OK click then worked. If that click
                                                    // fails, the log shows this line followed by the
                                                    // click's error.
                                                    Message = new global::System.Activities.InArgument<global::System.Object>( (global::System.Activities.Activity<global::System.Object>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>("\"Data reset successfully\"") ),
                                                    Level = new global::System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>
                                                    {
                                                        // This log step sets Level after Message, the
                                                        // reverse of the start and end logs, but the order
                                                        // in an object initializer does not change the
                                                        // result.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                                                        {
                                                            // Info matches the start and end markers. Only the
                                                            // failure branch logs at Error.
                                                            Value = global::UiPath.Core.Activities.LogLevel.Info,
                                                            DisplayName = "Literal<LogLevel>"
                                                        }
                                                    },
                                                    DisplayName = "Log Message"
                                                }, "LogMessage_4"),
                                                (global::UiPath.UIAutomationNext.Activities.NClick)Init(new global::UiPath.UIAutomationNext.Activities.NClick
                                                {
                                                    // The OK click repeats the page click's press
                                                    // options. Its InteractionMode, set further down, is
                                                    // HardwareEvents rather than SameAsCard, while the
                                                    // card itself uses Simulate, so this click does not
                                                    // inherit the card's mode.
                                                    KeyModifiers = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                                                    {
                                                        // As with the page click, the modifier is a fixed
                                                        // literal and does not depend on any argument.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NKeyModifiers>
                                                        {
                                                            // No modifier key is held while OK is pressed.
                                                            Value = global::UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                                                            DisplayName = "Literal<NKeyModifiers>"
                                                        }
                                                    },
                                                    ClickType = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NClickType>
                                                    {
                                                        // The click type is set the same way as on the page
                                                        // click, so both clicks press only once.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NClickType>
                                                        {
                                                            // Single gives one press of OK, which is enough to
                                                            // dismiss the dialog in one step.
                                                            Value = global::UiPath.UIAutomationNext.Enums.NClickType.Single,
                                                            DisplayName = "Literal<NClickType>"
                                                        }
                                                    },
                                                    MouseButton = new global::System.Activities.InArgument<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                                                    {
                                                        // The mouse button matches the page click's choice.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::UiPath.UIAutomationNext.Enums.NMouseButton>
                                                        {
                                                            // Left button, the same as the page click.
                                                            Value = global::UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                                                            DisplayName = "Literal<NMouseButton>"
                                                        }
                                                    },
                                                    CursorMotionType = null,
                                                    VerifyOptions = null,
                                                    AlterIfDisabled = null,
                                                    ActivateBefore = new global::System.Activities.InArgument<global::System.Boolean>
                                                    {
                                                        // ActivateBefore is set here too, so the OK press is
                                                        // aimed at the activated window.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::System.Boolean>
                                                        {
                                                            // True activates the target window before pressing
                                                            // OK, which matters here because the click goes
                                                            // through HardwareEvents.
                                                            Value = true,
                                                            DisplayName = "Literal<Boolean>"
                                                        }
                                                    },
                                                    InteractionMode = global::UiPath.UIAutomationNext.Enums.NChildInteractionMode.HardwareEvents,
                                                    Target = new global::UiPath.UIAutomationNext.TargetAnchorable
                                                    {
                                                        // This click requires Interactive visibility, the
                                                        // same as the check's target below. The element the
                                                        // check waits for and the element this step clicks
                                                        // are held to the same condition, so a button that
                                                        // passed the check also passes here.
                                                        Visibility = global::UiPath.UIAutomationNext.Enums.NElementVisibility.Interactive,
                                                        IsResponsive = false,
                                                        InformativeScreenshot = "35b933d08c161f1d496937a63351e8d0.png",
                                                        ScopeSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                                        {
                                                            // Both OK targets use this same scope string, down
                                                            // to the window title. A change to the title must be
                                                            // made in both places, or the wait and the click
                                                            // will look in different windows.
                                                            Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                            {
                                                                // Scoped to the browser window, not the page,
                                                                // because the confirmation dialog belongs to the
                                                                // window. The title holds a zero-width space after
                                                                // "Microsoft", and the match depends on it being
                                                                // kept.
                                                                Value = "<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='ACME System 1 - Reset Test Data - Work - Microsoft\u200B Edge' />",
                                                                DisplayName = "Literal<String>"
                                                            }
                                                        },
                                                        SelectionStrategy = global::UiPath.UIAutomationNext.Enums.SelectorStrategy.Default,
                                                        PositioningType = global::UiPath.UIAutomationNext.Enums.NPositioningMatchType.Default,
                                                        DesignTimeScaleFactor = 1.75,
                                                        Version = global::UiPath.UIAutomationNext.Enums.NTargetVersion.V3,
                                                        Guid = "8dc316cf-76a2-4ff9-9a64-55b307000269",
                                                        FullSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                                        {
                                                            // The full selector has two nodes: the dialog, then
                                                            // the OK push button inside it. Only an OK button
                                                            // inside that dialog matches, not an OK button
                                                            // anywhere else in the window.
                                                            Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                            {
                                                                // The dialog control is named from the host of the
                                                                // test site; moving the site to another host changes
                                                                // this name and the click stops matching.
                                                                Value = "<ctrl name='acme-test.uipath.com says' role='dialog' /><ctrl name='OK' role='push button' />",
                                                                DisplayName = "Literal<String>"
                                                            }
                                                        },
                                                        FuzzySelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                                        {
                                                            // The fuzzy selector keeps the same two-node path
                                                            // and adds an empty automation id and a full-text
                                                            // check for OK. It is tried only when the exact
                                                            // selector above misses.
                                                            Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                            {
                                                                // The empty automationid attribute is part of the
                                                                // string as given. Editing this selector must keep
                                                                // it in step with the identical fuzzy string on the
                                                                // check's target below.
                                                                Value = "<ctrl name='acme-test.uipath.com says' role='dialog' /><ctrl name='OK' role='push button' automationid='' check:fulltext='OK' />",
                                                                DisplayName = "Literal<String>"
                                                            }
                                                        },
                                                        SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                                                        TargetType = global::UiPath.UIAutomationNext.Enums.TargetType.Target,
                                                        FuzzyAccuracy = 0.5,
                                                        FuzzyMatches = 100,
                                                        ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAHQAAAA8CAYAAAC3kZ4mAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAAEnQAABJ0Ad5mH3gAAALVSURBVHhe7Z0xa1RBEMf9TnIH0SKCKbzDIFFTRNBCtLkL+QSphEB6IV3AykoQIySNgoWNICgWoiAqJGgQDiQJkRBk5X84Mrc77xGCxc7wX/hxx9udKd7vdnZvD+6d6ff7icSBQoNBocFoFNq7PJemb66kqTvrqTN8ms4uPScVABdwAjdwlHszhc7MD1N3uGEmJPUAR3Cl3RVCZ64PzGBSL1rqhNDe7NXUGTwxg0i9YKb2Zq+VQi/cWDYDSP3AXSH0/O01czCpH7grhHYHj83BpH7grhBqDSR+oNBgUGgwKDQYFBoMCg0GhQaDQoNBocGg0GBQaDAoNBgUGgz3Qu89fJ/efv6ZRntHSdrR8e/0Zfcgbb3+bsY8ePb178g0fp/3Sy7kub/xqeivGddCIQw3va19G/1Ki2tvJuLahOLDIe3Ry52JPg+4FYqbLQ1SX30cjeUA9EGkNLzXsU1CdU7k0zFecCkUM27/8Hh849vK4oftvfEYNF1+LaHIIbMdcTLWGy6FQo60pnVSEPFYF+VaLhQfEFk38ZqXaE+4FIoNDxpmlNWv0WuiiMqFykxGPmyy8hyecClU1sd8bbTQs1nKqxaqy7L0eya80Hw25tdk3URp9lxqhfBC9c7VEvri3Y9/UlHK83hvuBR62jVUruWzVpdlr19XBJdCMauk/Y9dLq7ptdTjgYLgUijWOimTbTvTJkmWUP3VBTm9HfkJLoUCXSYhALMWckB+UpQfFFhCgT5c8LpJcisUaKlNDTJzMU1Cgc55kk1XbbgWCtp+bcllCW1CgS7VyJ3314x7oWQSCg0GhQaDQoNBocGg0GBQaDAoNBgUGgwKDQaFBoNCg0GhwaDQYBRCu/yjY7fAXSH03N11czCpH7grhE7fWjUHk/qBu0LopSsLqbO4aQaQeoEzuCuEgovzS2YQqRc4E3+FUMCHCPjgRA8REPiYjzo51WM+iFf66Q/YRh6yoQy3BQAAAABJRU5ErkJggg==",
                                                        DesignTimeRectangle = new global::System.Drawing.Rectangle(1504, 264, 112, 56),
                                                        IsNativeTextCaseSensitive = false,
                                                        ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Button,
                                                        Accuracy = 0.8,
                                                        CvType = global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.None,
                                                        FriendlyName = "'OK'",
                                                        Reference = "R-tCXHHCf02Oi2KphFNhyQ/GvgFahve_UyAoJG8hMpMJQ",
                                                        ContentHash = "BqUCVvASVE2Tz6kQa23qBw"
                                                    },
                                                    Timeout = null,
                                                    DelayAfter = null,
                                                    DelayBefore = null,
                                                    ContinueOnError = null,
                                                    InUiElement = null,
                                                    OutUiElement = null,
                                                    ScopeIdentifier = "f16847a8-eb78-41aa-9082-342a9ce49966",
                                                    InScope = null,
                                                    Version = global::UiPath.UIAutomationNext.Enums.NActivityVersion.V1,
                                                    DisplayName = "Click 'OK'"
                                                }, "NClick_2")
                                            }
                                        }, "Sequence_4"),
                                        IfNotExists = (global::System.Activities.Statements.Sequence)Init(new global::System.Activities.Statements.Sequence
                                        {
                                            // Runs when the OK button does not appear within twice
                                            // the timeout.
                                            DisplayName = "Target does not appear",
                                            Activities = 
                                            {
                                                (global::UiPath.Core.Activities.LogMessage)Init(new global::UiPath.Core.Activities.LogMessage
                                                {
                                                    // Logged at Error before the throw so the failure is
                                                    // in the log even if a caller catches the exception.
                                                    Message = new global::System.Activities.InArgument<global::System.Object>( (global::System.Activities.Activity<global::System.Object>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>("\"Could not reset test data\"") ),
                                                    Level = new global::System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>
                                                    {
                                                        // The error log uses a Literal level like the
                                                        // others, so it cannot be lowered per run, and the
                                                        // failure is always recorded at Error.
                                                        Expression = new global::System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                                                        {
                                                            // Error is the only level in this class above Info,
                                                            // so it alone marks a failed reset in the log.
                                                            Value = global::UiPath.Core.Activities.LogLevel.Error,
                                                            DisplayName = "Literal<LogLevel>"
                                                        }
                                                    },
                                                    DisplayName = "Log Message"
                                                }, "LogMessage_5"),
                                                (global::System.Activities.Statements.Throw)Init(new global::System.Activities.Statements.Throw
                                                {
                                                    // Throwing after the error log stops the calling
                                                    // workflow; without it a failed reset would fall
                                                    // through to the final "End resetting test data" log
                                                    // as if it had worked.
                                                    Exception = new global::System.Activities.InArgument<global::System.Exception>( (global::System.Activities.Activity<global::System.Exception>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Exception>("new System.Exception(\"Could not reset test data\")") ),
                                                    DisplayName = "Throw - SE: Could not reset test data"
                                                }, "Throw_1")
                                            }
                                        }, "Sequence_5"),
                                        EnableIfExists = true,
                                        EnableIfNotExists = true,
                                        DelayBefore = null,
                                        Target = new global::UiPath.UIAutomationNext.TargetAnchorable
                                        {
                                            // The check's target copies the OK click's target
                                            // field for field, including its Guid, Reference,
                                            // ContentHash, image and rectangle, so the wait and
                                            // the click look for the same element. An edit to one
                                            // target needs the same edit to the other.
                                            Visibility = global::UiPath.UIAutomationNext.Enums.NElementVisibility.Interactive,
                                            IsResponsive = false,
                                            InformativeScreenshot = "35b933d08c161f1d496937a63351e8d0.png",
                                            ScopeSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // The scope below is repeated as a literal rather
                                                // than shared, so nothing ties the two copies
                                                // together except keeping their text identical.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // Must match the scope of the OK click in the
                                                    // success branch, because the same target is first
                                                    // waited for and then clicked.
                                                    Value = "<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='ACME System 1 - Reset Test Data - Work - Microsoft\u200B Edge' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            SelectionStrategy = global::UiPath.UIAutomationNext.Enums.SelectorStrategy.Default,
                                            PositioningType = global::UiPath.UIAutomationNext.Enums.NPositioningMatchType.Default,
                                            DesignTimeScaleFactor = 1.75,
                                            Version = global::UiPath.UIAutomationNext.Enums.NTargetVersion.V3,
                                            Guid = "8dc316cf-76a2-4ff9-9a64-55b307000269",
                                            FullSelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // The check waits for the OK button inside the
                                                // dialog, not for the dialog node itself. The
                                                // success branch therefore starts only once the
                                                // button it is about to click is present.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // Same selector as the OK click, so that waiting for
                                                    // the button and clicking it refer to one element.
                                                    Value = "<ctrl name='acme-test.uipath.com says' role='dialog' /><ctrl name='OK' role='push button' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            FuzzySelectorArgument = new global::System.Activities.InArgument<global::System.String>
                                            {
                                                // This fuzzy selector is the same as the OK click's,
                                                // so if the exact selector fails in both steps, both
                                                // fall back to the same fuzzy match.
                                                Expression = new global::System.Activities.Expressions.Literal<global::System.String>
                                                {
                                                    // This string is kept identical to the fuzzy
                                                    // selector on the OK click above. A change here
                                                    // alone would let the check and the click settle on
                                                    // different elements.
                                                    Value = "<ctrl name='acme-test.uipath.com says' role='dialog' /><ctrl name='OK' role='push button' automationid='' check:fulltext='OK' />",
                                                    DisplayName = "Literal<String>"
                                                }
                                            },
                                            SearchSteps = global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | global::UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                                            TargetType = global::UiPath.UIAutomationNext.Enums.TargetType.Target,
                                            FuzzyAccuracy = 0.5,
                                            FuzzyMatches = 100,
                                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAHQAAAA8CAYAAAC3kZ4mAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAAEnQAABJ0Ad5mH3gAAALVSURBVHhe7Z0xa1RBEMf9TnIH0SKCKbzDIFFTRNBCtLkL+QSphEB6IV3AykoQIySNgoWNICgWoiAqJGgQDiQJkRBk5X84Mrc77xGCxc7wX/hxx9udKd7vdnZvD+6d6ff7icSBQoNBocFoFNq7PJemb66kqTvrqTN8ms4uPScVABdwAjdwlHszhc7MD1N3uGEmJPUAR3Cl3RVCZ64PzGBSL1rqhNDe7NXUGTwxg0i9YKb2Zq+VQi/cWDYDSP3AXSH0/O01czCpH7grhHYHj83BpH7grhBqDSR+oNBgUGgwKDQYFBoMCg0GhQaDQoNBocGg0GBQaDAoNBgUGgz3Qu89fJ/efv6ZRntHSdrR8e/0Zfcgbb3+bsY8ePb178g0fp/3Sy7kub/xqeivGddCIQw3va19G/1Ki2tvJuLahOLDIe3Ry52JPg+4FYqbLQ1SX30cjeUA9EGkNLzXsU1CdU7k0zFecCkUM27/8Hh849vK4oftvfEYNF1+LaHIIbMdcTLWGy6FQo60pnVSEPFYF+VaLhQfEFk38ZqXaE+4FIoNDxpmlNWv0WuiiMqFykxGPmyy8hyecClU1sd8bbTQs1nKqxaqy7L0eya80Hw25tdk3URp9lxqhfBC9c7VEvri3Y9/UlHK83hvuBR62jVUruWzVpdlr19XBJdCMauk/Y9dLq7ptdTjgYLgUijWOimTbTvTJkmWUP3VBTm9HfkJLoUCXSYhALMWckB+UpQfFFhCgT5c8LpJcisUaKlNDTJzMU1Cgc55kk1XbbgWCtp+bcllCW1CgS7VyJ3314x7oWQSCg0GhQaDQoNBocGg0GBQaDAoNBgUGgwKDQaFBoNCg0GhwaDQYBRCu/yjY7fAXSH03N11czCpH7grhE7fWjUHk/qBu0LopSsLqbO4aQaQeoEzuCuEgovzS2YQqRc4E3+FUMCHCPjgRA8REPiYjzo51WM+iFf66Q/YRh6yoQy3BQAAAABJRU5ErkJggg==",
                                            DesignTimeRectangle = new global::System.Drawing.Rectangle(1504, 264, 112, 56),
                                            IsNativeTextCaseSensitive = false,
                                            ElementType = global::UiPath.UIAutomationNext.Enums.UIElementType.Button,
                                            Accuracy = 0.8,
                                            CvType = global::UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.None,
                                            FriendlyName = "'OK'",
                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/GvgFahve_UyAoJG8hMpMJQ",
                                            ContentHash = "BqUCVvASVE2Tz6kQa23qBw"
                                        },
                                        InUiElement = null,
                                        OutUiElement = null,
                                        ScopeIdentifier = "f16847a8-eb78-41aa-9082-342a9ce49966",
                                        InScope = null,
                                        Version = global::UiPath.UIAutomationNext.Enums.NActivityVersion.V1,
                                        DisplayName = "Check App State 'OK'"
                                    }, "NCheckState_1")
                                }
                            }, "Sequence_2")
                        },
                        TargetApp = null,
                        ContinueOnError = null,
                        Timeout = new global::System.Activities.InArgument<global::System.Double>( (global::System.Activities.Activity<global::System.Double>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Double>("Convert.ToDouble(TimeoutDesired)") ),
                        InUiElement = new global::System.Activities.InArgument<global::UiPath.Core.UiElement>( (global::System.Activities.Activity<global::UiPath.Core.UiElement>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Core.UiElement>("Browser") ),
                        OutUiElement = new global::System.Activities.OutArgument<global::UiPath.Core.UiElement>{ Expression = new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Core.UiElement>
                        {
                            // The card writes its element back into Browser through this reference
                            // when it finishes. The Browser handed out of the activity is the
                            // element the card ended with, not necessarily the one passed in
                            // through InUiElement above.
                            ExpressionText = "Browser",
                            DisplayName = "VisualBasicReference<UiElement>"
                        } },
                        InteractionMode = global::UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate,
                        AttachMode = global::UiPath.UIAutomationNext.Enums.NAppAttachMode.SingleWindow,
                        OpenMode = null,
                        CloseMode = null,
                        WindowResize = global::UiPath.UIAutomationNext.Enums.NWindowResize.None,
                        UserDataFolderMode = null,
                        UserDataFolderPath = null,
                        IsIncognito = null,
                        WebDriverMode = null,
                        Version = global::UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V1,
                        ScopeGuid = "f16847a8-eb78-41aa-9082-342a9ce49966",
                        ConnectionId = null,
                        ConnectionName = null,
                        IsAuthenticationRequired = false,
                        DisplayName = "Use Application/Browser 'Resert Test Data'"
                    }, "NApplicationCard_1"),
                    (global::UiPath.Core.Activities.LogMessage)Init(new global::UiPath.Core.Activities.LogMessage
                    {
                        // Reached only when the dialog appeared and was confirmed; the failure
                        // branch throws before this.
                        Level = new global::System.Activities.InArgument<global::UiPath.Core.Activities.LogLevel>
                        {
                            // The final log uses the same Literal pattern and level as the opening
                            // log, so the two markers bracket a successful run at one level.
                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.Core.Activities.LogLevel>
                            {
                                // At Info, the end marker appears alongside the start marker. A
                                // run that starts but never logs this line either threw in the
                                // failure branch or failed in an earlier step.
                                Value = global::UiPath.Core.Activities.LogLevel.Info,
                                DisplayName = "Literal<LogLevel>"
                            }
                        },
                        Message = new global::System.Activities.InArgument<global::System.Object>( (global::System.Activities.Activity<global::System.Object>)new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::System.Object>("\"End resetting test data\"") ),
                        DisplayName = "Log Message"
                    }, "LogMessage_2")
                }
            }, "Sequence_1");
        }

        #endregion

        #region Helpers

        #region Dictionaries

        /// <summary>
        /// Ids registered while the constructor runs; copied into IdRefDictionary at each build.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<global::System.Object, global::System.String> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node's id during construction; a node already present makes Add throw.
        /// </summary>
        private global::System.Object InitFromConstructor(global::System.Object node, global::System.String idRef)
        {
            // Keys are the node objects themselves, so two distinct nodes that share an idRef are
            // both accepted, and duplicate ids are never detected here. A null node makes Add
            // throw ArgumentNullException, because Dictionary does not accept null keys.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returning the same node lets a call sit inside an object initializer and hand its
            // argument straight on, the same shape Init uses.
            return node;
        }

        /// <summary>
        /// Holds the ids for the tree being built; replaced at the start of every GetImplementation
        /// call.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<global::System.Object, global::System.String> IdRefDictionary { get; set; }
        /// <summary>
        /// Tags a node with its id and returns it, so it can wrap an object initializer inline.
        /// Each node may be registered once per build, as Add throws on a duplicate.
        /// </summary>
        private global::System.Object Init(global::System.Object node, global::System.String idRef)
        {
            // The dictionary checks only keys, so ids are not checked for uniqueness. Two
            // different nodes could carry the same idRef, and a null node would make Add throw
            // ArgumentNullException.
            IdRefDictionary.Add(node, idRef);
            // The node comes back unchanged, so registering it has no effect on how the activity
            // runs. It only records the node's id for the tree being built.
            return node;
        }

        #endregion

        #endregion

    }
}
