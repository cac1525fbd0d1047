/*
 * Navigates a browser supplied by the caller to the reset-test-data page of a web app and checks
 * that the page arrived. The constructor sets the imports, assembly references and
 * compiled-expression root that the Visual Basic expressions need, and leaves building the body to
 * GetImplementation. Each build makes a new Sequence that invokes a home-page workflow with
 * Browser and TimeoutDesired, attaches to Browser, clicks the user-options button and then the
 * reset link, and finally checks for the confirmation heading, throwing if it is missing. Init
 * records every node under an ID in a map that is renewed on each build.
 */
using Microsoft.VisualBasic.Activities;
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Net.Mail;
using System.Runtime.InteropServices;
using System.Windows.Markup;
using System.Xml;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;

namespace UiPath_VelriRen.Navigation {
    /// <summary>
    /// These attributes control how the activity appears in the designer: it is browsable, listed
    /// under the given category, and shown with the given display name.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen.Navigation")]
    [System.ComponentModel.DisplayNameAttribute("Navigate to reset test data")]
    [System.ComponentModel.DescriptionAttribute("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Navigate_to_reset_test_data : System.Activities.Activity {
        
        /// <summary>
        /// TimeoutDesired is required, and the same value is used as every wait in this activity.
        /// It is converted to a double wherever a timeout expects one, and it is also passed
        /// unchanged to the home-page workflow.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public System.Activities.InArgument<int> TimeoutDesired { get; set; }
        
        /// <summary>
        /// Browser is both read and written. It is handed to the home-page workflow, then used to
        /// attach the application card, and the card's resulting element is stored back into it.
        /// Because the argument is required, validation fails if nothing is bound to it.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public System.Activities.InOutArgument<UiPath.Core.UiElement> Browser { get; set; }
        
        /// <summary>
        /// The ID map is created before anything else in the constructor, so that it exists before
        /// any constructor-time registration can add to it.
        /// </summary>
        public Navigate_to_reset_test_data() {
            // This map holds only the nodes registered during construction. Per-build
            // registrations go into IdRefDictionary instead, which leaves this map unchanged from
            // one build to the next.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces are the imports in effect when the Visual Basic expressions in the
            // body are resolved. Without them, unqualified names such as Convert or Exception in
            // those expressions would not resolve.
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
                        "UiPath.UIAutomationNext.Enums"});
            // These are the assemblies searched when the expression texts are resolved. A type
            // used in an expression must come from one of these assemblies.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() {
                            // The entries list assembly names only and pin no versions, so
                            // whichever matching assembly is loaded at run time is the one used.
                            AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                        new System.Activities.Expressions.AssemblyReference() {
                            AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
            // The activity tree is not built in the constructor. The workflow runtime calls
            // GetImplementation when it needs the body, and each call returns a fresh tree.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_8673.Navigate_to_reset_test_data_Expressions(this));
        }
        
        /// <summary>
        /// This builds the whole body as a single Sequence. Every node is registered with Init
        /// under an ID such as "NClick_3" or "Sequence_5".
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // The ID map is rebuilt on every call. It starts from a copy of the constructor-time
            // entries, because this method creates new activity objects each time it runs. Reusing
            // the previous map would keep entries for objects that are no longer part of the tree.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            return (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence {
                DisplayName = "Navigate_to_reset_test_data",
                Activities = {
                    (System.Activities.Activity)Init(new UiPath.Core.Activities.LogMessage {
                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Start navigating to reset test data\"")),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel> {
                            Value = UiPath.Core.Activities.LogLevel.Info,
                            Result = null,
                            DisplayName = "Literal<LogLevel>"
                        }),
                        DisplayName = "Log Message"
                    }, "LogMessage_1"),
                    (System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile {
                        WorkflowFileName = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string> {
                            Value = "Navigation\\Navigate to home page.xaml",
                            Result = null,
                            DisplayName = "Literal<String>"
                        }),
                        TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Default,
                        UnSafe = false,
                        AssemblyName = "UiPath.VelriRen",
                        ContinueOnError = null,
                        Timeout = null,
                        Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> {
                            {
                                "Browser",
                                new System.Activities.InOutArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement> {
                                    ExpressionText = "Browser",
                                    Result = null,
                                    DisplayName = "VisualBasicReference<UiElement>"
                                })},
                            {
                                "TimeoutDesired",
                                new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>("TimeoutDesired"))}
                        },
                        LogEntry = null,
                        LogExit = null,
                        ArgumentsVariable = null,
                        Level = null,
                        DisplayName = "Invoke Navigate to home page workflow"
                    }, "InvokeWorkflowFile_1"),
                    (System.Activities.Activity)Init(new UiPath.UIAutomationNext.Activities.NApplicationCard {
                        OCREngine = null,
                        Body = new System.Activities.ActivityAction<System.Object> {
                                Argument = new System.Activities.DelegateInArgument<System.Object> {
                                        Name = "WSSessionData"},
                                DisplayName = "ActivityAction`1",
                                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                                        DisplayName = "Do - navigate to reset test data",
                                        Activities = {
                                            (System.Activities.Activity)Init(new UiPath.UIAutomationNext.Activities.NClick {
                                                    KeyModifiers = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NKeyModifiers>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NKeyModifiers> {
                                                            Value = UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                                                            Result = null,
                                                            DisplayName = "Literal<NKeyModifiers>"
                                                        }),
                                                    ClickType = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NClickType>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NClickType> {
                                                            Value = UiPath.UIAutomationNext.Enums.NClickType.Single,
                                                            Result = null,
                                                            DisplayName = "Literal<NClickType>"
                                                        }),
                                                    MouseButton = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NMouseButton>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NMouseButton> {
                                                            Value = UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                                                            Result = null,
                                                            DisplayName = "Literal<NMouseButton>"
                                                        }),
                                                    CursorMotionType = null,
                                                    VerifyOptions = null,
                                                    AlterIfDisabled = null,
                                                    ActivateBefore = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean> {
                                                            Value = true,
                                                            Result = null,
                                                            DisplayName = "Literal<Boolean>"
                                                        }),
                                                    InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.Simulate,
                                                    Target = new UiPath.UIAutomationNext.TargetAnchorable {
                                                            Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Full,
                                                            IsResponsive = false,
                                                            InformativeScreenshot = "d85dbe74c7555c585da5e66dbc6e3b5e.png",
                                                            ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<html title=\'ACME System 1 - Dashboard\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            BrowserURL = "https://acme-test.uipath.com/",
                                                            SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.Precise,
                                                            PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Contains,
                                                            DesignTimeScaleFactor = 0,
                                                            Version = UiPath.UIAutomationNext.Enums.NTargetVersion.None,
                                                            Guid = "3efaadb3-03df-4bec-a640-89d07f9ccf68",
                                                            FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl parentid=\'dashmenu\' tag=\'BUTTON\' aaname=\'User options\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl parentid=\'dashmenu\' tag=\'BUTTON\' aaname=\'User options\' type=\'button\' check:text=\'User options\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Uia | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FindNew | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Fuzzy,
                                                            TargetType = UiPath.UIAutomationNext.Enums.TargetType.Native,
                                                            FuzzyAccuracy = 0.5,
                                                            FuzzyMatches = 100,
                                                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAK4AAAArCAYAAADhcbOFAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAO6SURBVHhe7Z1PSuRAFIfnTh7AA3gAL+DeC3gA9+7dewAP4F4RXAiCILhTBEFwIQgZviY/eXlTSaeZYboq/fvg0XlJ/UvVZ03okfirM6ZBLK5pEotrmqQo7ufnZ/f09NTd3993t7e33fX1tcOxlbi7u+seHx9XTkb+EPfl5WVVmE8Kf39/91eM+f98fX11b29vK4n5FANxERVps93GbBs2UP71l5sDcdmS2WmNqRF2XByFgbjstmzNxtSIdl0YiMtzhDE1I0ctrmkKi2uaxOKaJrG4pkksrmmS5sR9fX3tj8wu04y4l5eX3cHBQbe3t7eKo6MjS7zDNCHu1dXVj7AxDg8PLe+O0oS47K4lcYmLi4u+1Djs1GdnZ302hLZPTk76rC34gX54ePg5Zj6UL50mxM2yxhgTMrJEcXdN1EwT4vJIkIVVnJ+f96XGsbjLowlxkTMLS+zv789auE3E5dEj9pGlpr94nfoR+qKOriNYCYmnyP1wLo9FbeW6lCuJHMdBxLGo7dxHJPeT73WbNCEunJ6eDiYRaW9ubvqr08wVt7T45CwuSFrlQF3aFxxTZgr1E0Uij/KSxzISTHkea87zuHJ95bFP5kJy6l5VHqbm8X/TjLjAZPK1GJO5ybcJfyNuhHJxoUVcYPoqlYnEPkXum+M85qmxxpyIYxLUlZgSN94r5yT7WBu1UL24iMqEHx8fryaWiSTYgVkEPuPkl6Dc3EcFchaM0CKLeC0HY4M5u1KpTBYltimoozFRjjK695jna4L6ElPiRvI55oWcUL1aqFrcOHFTse6xgcWeErd0TYtISOypdsSSxBVqj1D/26ZacaM4cwJ5xx4f4oJnqJsFiXBNi43A6xZujri0EXd5yLJxnNuJ9abEJTjmXCSOfxNxhfqogWrF5dGASdok8kIJLWQWgYWUlKCFkwzAQmuxS+2ojvqeI64EoK4gjzKTExpLHpvaGMtpi1zkcSqPxHNqT+Uhz9c2qVZcZGHiNol13+nm8hIygnRTZSRvDMkCc8QFiaGI0oLOxTKxH6AvztNfFhdy/SjhOnFBuaIWaWFR4jLRS2Fp9/OvqVZcvk2Y+h+zHDxaLOkXbrgniztOteLuOhZ3GotrmsTimiaxuKZJLK5pEotrmsTimiYpiuu3NZqawU0chYG4vD4/vvXZmJp4f38vvx8Xo3n/qHddUxt6N+7Hx8cqH4gLvJGcAuy8/vsPZtvgILLyh3Sen5/7swVxgffs89tGCMzDsMOxrcBBXOQxIVIU15i66brfghrlGG2tNskAAAAASUVORK5CYII=",
                                                            DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("533, 263, 170, 39"),
                                                            IsNativeTextCaseSensitive = false,
                                                            ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Link,
                                                            Accuracy = 0.8,
                                                            CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Default,
                                                            FriendlyName = "\'User options\'",
                                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/TDBtXr9ngE2uls2uC2TmUA",
                                                            ContentHash = "Mim54GdlVUKjKisUIwD-dw"
                                                        },
                                                    Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>("Convert.ToDouble(TimeoutDesired)")),
                                                    DelayAfter = null,
                                                    DelayBefore = null,
                                                    ContinueOnError = null,
                                                    InUiElement = null,
                                                    OutUiElement = null,
                                                    ScopeIdentifier = null,
                                                    InScope = null,
                                                    Version = UiPath.UIAutomationNext.Enums.NActivityVersion.None,
                                                    DisplayName = "Click \'User Options\'"
                                                }, "NClick_3"),
                                            (System.Activities.Activity)Init(new UiPath.UIAutomationNext.Activities.NClick {
                                                    KeyModifiers = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NKeyModifiers>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NKeyModifiers> {
                                                            Value = UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                                                            Result = null,
                                                            DisplayName = "Literal<NKeyModifiers>"
                                                        }),
                                                    ClickType = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NClickType>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NClickType> {
                                                            Value = UiPath.UIAutomationNext.Enums.NClickType.Single,
                                                            Result = null,
                                                            DisplayName = "Literal<NClickType>"
                                                        }),
                                                    MouseButton = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NMouseButton>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NMouseButton> {
                                                            Value = UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                                                            Result = null,
                                                            DisplayName = "Literal<NMouseButton>"
                                                        }),
                                                    CursorMotionType = null,
                                                    VerifyOptions = null,
                                                    AlterIfDisabled = null,
                                                    ActivateBefore = new System.Activities.InArgument<System.Boolean>(new System.Activities.Expressions.Literal<System.Boolean> {
                                                            Value = true,
                                                            Result = null,
                                                            DisplayName = "Literal<Boolean>"
                                                        }),
                                                    InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.Simulate,
                                                    Target = new UiPath.UIAutomationNext.TargetAnchorable {
                                                            Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Full,
                                                            IsResponsive = false,
                                                            InformativeScreenshot = "35e229869b935206d5f66167b65133a1.png",
                                                            ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<html title=\'ACME System 1 - Dashboard\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            BrowserURL = "https://acme-test.uipath.com/",
                                                            SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.Precise,
                                                            PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Contains,
                                                            DesignTimeScaleFactor = 0,
                                                            Version = UiPath.UIAutomationNext.Enums.NTargetVersion.None,
                                                            Guid = "09fdd584-bc9b-4f1e-835c-baeefec09ef3",
                                                            FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl aaname=\'Reset test data\' parentid=\'dashmenu\' tag=\'A\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl aaname=\'Reset test data\' parentid=\'dashmenu\' tag=\'A\' type=\'\' check:text=\'Reset test data\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Fuzzy | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FindNew,
                                                            TargetType = UiPath.UIAutomationNext.Enums.TargetType.Native,
                                                            FuzzyAccuracy = 0.5,
                                                            FuzzyMatches = 100,
                                                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAANcAAAAaCAYAAAAkC8nfAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAJCSURBVHhe7ZzBbcJAEEVTDXXQBnVQBl1QBmVwcwVcuHLg5OghfelrWVtEYZwY/cMT65m/s+NovveWr+v1Ol4ul3EYhvF+v4cQ3gB+irlCKCDmCqGIJ3PdbrcQwhuIuUIoIuYKoYiYK4QiYq4Qioi5QiiixFzn83ncbDZP7Ha7rv63nE6nR/1ebr/fP+jlXoGeD4dDN+ccj8dxu912cw590m8vFz6LUnPx63FiDKHH3kHMFf4ji5qLQfVBZ40OfIA93t52igP1dRa0w01N5VTfY96Lx1XH++h9FIgpj9bPVxz0DuQV09+mpwufwZ/dXAyzhlF6vujgQ8rAaQ9xN4l0r95cMoNy6kfn+x6dw/laO96zdOrH97S6ds+ULqyfUnO1aMjBTQMywZRRWgMAz+in9oDqau1GYU0fqs2vcsIN4NC7fwTaZ0d9tuuWuVxYH4vcXO2NAQwiMUcmkB4YbmIyUAtx5by+cHNRq93fq+8mmTIXMdexX8+9XomR8/WcLqyfRcwFDLgGGVj7zTWFdKrZ02hIezk3F789o7S4bspc7U3lz/z6u7lpfD2nC+tnMXMBMQ1T++VnTYz8lAmlYS1Dccar5qKO66hNjv3eyyvmAn8fdKrRvifPMk27ntKF9bOouTTcijPEPIMMAAxqLw6Kgw+iYq4Fnak6GmLgHOm8F49L3zMY52sP+2UuP4O1G1Tvxt45XVg/JeYKIcRcIZQRc4VQRMwVQhExVwhFxFwhFBFzhVDEk7l6/yIqhPBzhmEYvwHyEyAW/SbQkQAAAABJRU5ErkJggg==",
                                                            DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("721, 292, 211, 22"),
                                                            IsNativeTextCaseSensitive = false,
                                                            ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Image,
                                                            Accuracy = 0.8,
                                                            CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Default,
                                                            FriendlyName = "\'Reset test data\'",
                                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/BnWgmTdy70a0FzSfqnNgxQ",
                                                            ContentHash = "sdweWZu7lUuut1CaeUwqbA"
                                                        },
                                                    Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>("Convert.ToDouble(TimeoutDesired)")),
                                                    DelayAfter = null,
                                                    DelayBefore = null,
                                                    ContinueOnError = null,
                                                    InUiElement = null,
                                                    OutUiElement = null,
                                                    ScopeIdentifier = null,
                                                    InScope = null,
                                                    Version = UiPath.UIAutomationNext.Enums.NActivityVersion.None,
                                                    DisplayName = "Click \'Reset test data\'"
                                                }, "NClick_2"),
                                            (System.Activities.Activity)Init(new UiPath.UIAutomationNext.Activities.NCheckState {
                                                    DelayAfter = null,
                                                    ContinueOnError = null,
                                                    Exists = null,
                                                    Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>("Convert.ToDouble(TimeoutDesired)")),
                                                    Mode = UiPath.UIAutomationNext.Enums.NCheckStateMode.Custom,
                                                    CheckVisibility = false,
                                                    IfExists = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                                                            Activities = {
                                                                (System.Activities.Activity)Init(new UiPath.Core.Activities.LogMessage {
                                                                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Navigating successfully to reset test data\"")),
                                                                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel> {
                                                                                Value = UiPath.Core.Activities.LogLevel.Info,
                                                                                Result = null,
                                                                                DisplayName = "Literal<LogLevel>"
                                                                            }),
                                                                        DisplayName = "Log Message"
                                                                    }, "LogMessage_3")
                                                            },
                                                            DisplayName = "Target appears - Navigated successfully"
                                                        }, "Sequence_4"),
                                                    IfNotExists = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                                                            Activities = {
                                                                (System.Activities.Activity)Init(new UiPath.Core.Activities.LogMessage {
                                                                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Could not navigate to reset test data\"")),
                                                                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel> {
                                                                                Value = UiPath.Core.Activities.LogLevel.Info,
                                                                                Result = null,
                                                                                DisplayName = "Literal<LogLevel>"
                                                                            }),
                                                                        DisplayName = "Log Message"
                                                                    }, "LogMessage_4"),
                                                                (System.Activities.Activity)Init(new System.Activities.Statements.Throw {
                                                                        Exception = new System.Activities.InArgument<System.Exception>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("new System.Exception(\"Could not navigate to reset test data\")")),
                                                                        DisplayName = "Throw - SE: Could not navigate to reset test data"
                                                                    }, "Throw_1")
                                                            },
                                                            DisplayName = "Target does not appear"
                                                        }, "Sequence_5"),
                                                    EnableIfExists = true,
                                                    EnableIfNotExists = true,
                                                    DelayBefore = null,
                                                    Target = new UiPath.UIAutomationNext.TargetAnchorable {
                                                            Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Full,
                                                            IsResponsive = false,
                                                            InformativeScreenshot = "53f649013d128d3ce8387c9652a39bfa.png",
                                                            ScopeSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<html title=\'ACME System 1 - Reset Test Data\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            BrowserURL = "https://acme-test.uipath.com/reset-test-data",
                                                            SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.Precise,
                                                            PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Contains,
                                                            DesignTimeScaleFactor = 0,
                                                            Version = UiPath.UIAutomationNext.Enums.NTargetVersion.None,
                                                            Guid = "155a85ef-8623-46b6-bd48-68a35be79c33",
                                                            FullSelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl tag=\'H3\' aaname=\'Are you sure you want to Reset your Test Data?\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            FuzzySelectorArgument = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String> {
                                                                        Value = "<webctrl tag=\'H3\' aaname=\'Are you sure you want to Reset your Test Data?\' type=\'\' check:text=\'Are you sure you want to Reset your Test Data?\' />",
                                                                        Result = null,
                                                                        DisplayName = "Literal<String>"
                                                                    }),
                                                            SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Uia | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FindNew | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Fuzzy,
                                                            TargetType = UiPath.UIAutomationNext.Enums.TargetType.Native,
                                                            FuzzyAccuracy = 0.5,
                                                            FuzzyMatches = 100,
                                                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAekAAAAaCAYAAACTv6SUAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAApRSURBVHhe7ZnNkVQ7DEZfTgRAAARAAuxJgADYs2dPAARAAARACiTRrw41B4SQfa/7f3p0qlwz7SvL8ifZvtPz36FpmqZpmrukL+mmaZqmuVP6km6apmmaO6Uv6aZpmqa5U/qSbpqmaZo7ZXpJv3///vDq1atfP5vmpfLjx4/Du3fvnj7N+fnz5+Hjx4+Hb9++PfWcD/birL19+/bw6dOnJ+v74/Pnz7/aI0J9VDmp2qVztFKDxFLFSHvz5s3hw4cPh+/fvz9Znwbx4O8UWBs+iM040f7r169PFo/H8JLmYIoJ43PTvEQ8gPfgoXfJS5o5cuNQfv369a/npx6ElwA9jP0RQX/qJDbWS05y/5cvX55GXQY0Zu6VS5pLL8dpPdHOETN+8HssXNC8iOon1/2ldb0Vw0uaN14WbhIfdXM1zRYcCOyBPawckKvgdxYHh5gH1rn++jkXj35JV7DeUy6lY1mpwa3z3XuAduofaqfqYaz5JZRat+4f8Y/J4SXNGwsLB37yptU0L5HncknD1qF7K/qSvh4rNbinXrQ59RuaU/Xgr2Z88DKaWVnzc6O8pHkziUnhJ59H3/srviJyqcf/PTHOg47GC8Ce/yH4l8HoBcG44tsTsfu/dBpjSWBO7OzgpX9vMeF76/8jswLKcXiY+fUZv+M/jr2mnvj1Kybnqr5WyuuI0M/zGc6RsT9rV8VKzUVdaNRC/qtSG8bqh5Z1NBexzdaRbWmRvVqOqHxmrDV+ZuiL81faQLWH0Kk6HLWlrrTNc+ec0Kq9APdSo+pITRGLfisNRmSfI86ZF5/FNsN15pxFzEnla8+ec47Y4nx79+0M5xjV1XOmvKS9bD2w+MlnCqKCZySRxljsFIvN4nOeIaZFz+ct3JRVwvBJcYtx0s845jL5eYPZX0H/ns2lTtgyF59dWzwkZgWU4/BiYA34YiwFa+zX1NP14T/PlWvhVD0rjVgzfTSeR4gjxuq66MOW5oHGuuKhbqz4oGHL+rCj3xgYwzPXzO+zS5Xn+rb+ZEXLEdjSZji/e1fUp1pvtGXN9NOMUx0ZG6GG9OF6nT/mBs2cn+fYxXxktL1ljeKHPuYz5uxvi+yzwrWeKy/0u05883kGz7HdstNn3J/GvrXnGOM8rlM/e33MiNrEM/5RKC9phGTBEQu/EoF+WkwgIJ4JyONM+tbbkhcvhRmx30MT/yYq+7QQKABx/gr6tzYXVHZeLDFeCzTrAzkObPhcFdw19TSOPBe/08ezuJ5T9XS+mCNjQos4Xh1cAzFRn9Ucah+/2TFWDoOIL0DUS2S2tkyV61UtR2A3igNN4oEXGa2L+d0zMqpVtEbjWF+eE7nmKs2r/I64hxp1DVVN7WVr/KXyMrKt0HYrL8wTfRLjyp4D+qL9MT4yrBudsKU+HpF/Lmk3Qi4ck1SJRj8to9CVeG6wvBErSCQt4oHk5rTgK38WffRBYVQxA/2zzSXY4dMYRqhDtWlyHOoyK9xr6Onn2VyxRs6hJzmKdqyFPmMRapDPWy8kYKxoJ8Za5aOKdba2TJXrVS1HYLfViDXXo/FXdZprys9bh6Nxj+qNZ/FlocrDjFvXqDrsjbci+8xcIi+gbazBEXvXueJzlGv6ZnpE9tSLFzStqoFH4Z9LelT4CEJ/3jgwEt8ixCdi5zYal+EgwDYeyiQm/iWkv1ERGYvkz5HVuLQnhurimMWW45gVp7bX0DPHlclzzez3xuXXXMIhT58vYMZLH/FWYEPtood2jOWzGGt1OFaxztaWMQ8x11vjqzkrsKOZb5r7lX1Z1R5U4/J4fge/OtQnz9E/a4U9NsQd/dkYy3PZc+hGbl2jxEnf6DzZQ/aZ4Tkt6mY7Ni/AGOz2xK6t84wwnsrnnj0H9I302OsjYj5Hdf8o/HVJk3AWvdWyKPRV4ivirM2KWJgPW9/aSSaf44sEyaRvVJjGIvlzhP49cQHzeiDZ8oE5iy3HgQ2fq+LUdtb2xL1Hz5k+kOea2WfbEV7GaGAt8peDX2/7VwS/c2hEiD3nwUue36Oeq7HO7DNVrrfGV3NWYFf5UTcONrTKOG7Woj7Uh7rFZr2A69xqMqvrilvXaJXHVbLPDM+32mpeYCV2bbfyonbR58qeA/qyHqs+xPMBu0fnr0vazY6QiJObwuUD0jEZE1u97a1CImnA/BxIEeJjrlFhGovkz5HRemZwOKKfGhGf657FluPAhs+MyVxTz5k+wLOo0cw+247wMmbtHsq+7BAr2tqP1uI41kB/vKgqPVdjndlnqlxvja/mrMBu5IeDmmfxK2YZ9e+BdeAb/fGjjq4zXpozZnU94pY1WuVxlewzc4m8wErs2s7yok3U3769ew7oq+Jc8fES+X1Jm2wKYwZFn4XN4kv0GTcGv1ugezdBLEZ+5hcJDwZafuZmjgkfXXiub7a5gPmwy2sDY3TzjQ40DyGaeGBUxXlNPY0Dv3vmOlVP0Q9zxANWrchv9jXa0B7u+ZlrrqA/+5/ZZ4wlarOq5QjsZnE4D83aA3JCX9QT1IdmXOqP3hF9xxqmDunbs98cn3M045Y1WuVxlewzc6m8rMSu7Sgvcd/FmhqNG+05oK/SeMXHS+T3JW0yKIYZFhabQLL4kZhkfCO6mztfWlu48Rhf4WXIXPhmLjd43sgWt3EYl3PMNpe4cRjHeJrjo47Ma9Hh17joUwsxLmwqrqlnXN/WXOfQE6KfeCCxcat+4PBQX+fmJ5/Nf9TTvgrHRLRHg3zAZ5gHWw7eOOeKliOwpc2I6454ETEncxODmsU1jbSkjxYPanKVbdVqtN/oxy76mXGrGuUZfYw5luyz4hJ5MfZcgxXaMj+xxuZ8ORYYxcNnxvIzz00fY+hH12N8iLnE7tH5fUlb2Hs2j8L6ZrslFpenotMsyFV8QZiNJXkWfpwrHhiCrRuURoFgx+97k09M0Qe/54IGdI1x4R/91EUsvtkar6nn3vXBOfQEx1tfkusukueOcTKOz5I1j9CfY2U+90f0U8F6Y25i3a1oWeG4GcynTtk3ec7z+3VqhFold/rhJ5+rswFtqOtsG9ctXqi0at4K1oD9tWuU+ejD/liyzxHnzsusBjOus2rU/CjvsLLngGfGTi3Aqg9hHPZ79H3u/PU/6XvHvyJHRdOs0Xo2907XaPPSeTaXNG+DvNm9hDena9B6NvdO12jTPINLmq8+2KR+TXLK109N69ncP12jTfOHu7+k+Z8XG5UN6/8qmuNpPZt7p2u0af7wrP4n3TRN0zQvib6km6ZpmuYuORz+B0bZciEAjYTwAAAAAElFTkSuQmCC",
                                                            DesignTimeRectangle = (System.Drawing.Rectangle)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("533, 199, 486, 22"),
                                                            IsNativeTextCaseSensitive = false,
                                                            ElementType = UiPath.UIAutomationNext.Enums.UIElementType.NoElement,
                                                            Accuracy = 0.8,
                                                            CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Default,
                                                            FriendlyName = "\'Are you\'",
                                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/cBjIk8FvPEuRiurF-IAx7A",
                                                            ContentHash = "g2DAvSMyKk6m3JTA0EgxOQ"
                                                        },
                                                    InUiElement = null,
                                                    OutUiElement = null,
                                                    ScopeIdentifier = null,
                                                    InScope = null,
                                                    Version = UiPath.UIAutomationNext.Enums.NActivityVersion.None,
                                                    Result = null,
                                                    DisplayName = "Check App State \'Are you\'"
                                                }, "NCheckState_1")
                                        }
                                    }, "Sequence_2")},
                        TargetApp = null,
                        WindowResize = UiPath.UIAutomationNext.Enums.NWindowResize.None,
                        Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.None,
                        ScopeGuid = "65932307-abb8-4db7-8db8-95e9b54ab008",
                        ConnectionId = null,
                        ConnectionName = null,
                        IsAuthenticationRequired = false,
                        DisplayName = "Use Application/Browser \'Dashboard\'",
                        OutUiElement = new System.Activities.OutArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement> {
                                ExpressionText = "Browser",
                                Result = null,
                                DisplayName = "VisualBasicReference<UiElement>"
                            }),
                        InUiElement = new System.Activities.InArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.UiElement>("Browser")),
                        InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate,
                        AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.SingleWindow,
                        OpenMode = null,
                        CloseMode = null,
                        UserDataFolderMode = null,
                        UserDataFolderPath = null,
                        IsIncognito = null,
                        WebDriverMode = null,
                        Timeout = new System.Activities.InArgument<System.Double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>("Convert.ToDouble(TimeoutDesired)")),
                        ContinueOnError = null
                    }, "NApplicationCard_1"),
                    (System.Activities.Activity)Init(new UiPath.Core.Activities.LogMessage {
                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"End navigating to reset test data\"")),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel> {
                            Value = UiPath.Core.Activities.LogLevel.Info,
                            Result = null,
                            DisplayName = "Literal<LogLevel>"
                        }),
                        DisplayName = "Log Message"
                    }, "LogMessage_2")
                }
            }, "Sequence_1");
        }
        
        /// <summary>
        /// This map is filled during construction and is only ever read as the seed for
        /// IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        
        /// <summary>
        /// This records a node created in the constructor under its ID. Because Dictionary.Add
        /// rejects a key that is already present, the same object cannot be registered twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Entries added here are copied into IdRefDictionary at the start of every build.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // The node is returned unchanged, so a call can wrap an object inline where it is
            // created. The entry remains in ConstructorIdRefDictionary and is copied into every
            // later build's map.
            return node;
        }

        /// <summary>
        /// This map is replaced on every build and covers every node in the tree that the build
        /// returns.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        
        /// <summary>
        /// Every node in the built tree is registered here under a fixed ID string and returned
        /// unchanged, so the call can be wrapped around the node inline. Dictionary.Add throws an
        /// ArgumentException if the same object is registered twice. Each node object must
        /// therefore pass through this method only once per build.
        /// </summary>
        private object Init(object node, string idRef) {
            // This depends on IdRefDictionary having been created first. GetImplementation sets it
            // immediately before building the tree.
            this.IdRefDictionary.Add(node, idRef);
            // The same object is returned, typed as object. This is why every call site in
            // GetImplementation casts the result back to Activity, and why that cast always
            // matches the type that was passed in.
            return node;
        }
    }
}
