/*
 * Runs as a workflow activity that logs a start message and ends any process with a fixed name. It
 * then branches on the in/out Browser argument: when it is null, an application card opens or
 * attaches to a login page and writes the element back into Browser; otherwise only a message is
 * logged. An end message closes the run. The constructor attaches expression namespaces, assembly
 * references and a compiled expression root to the instance, and points Implementation at
 * GetImplementation. Each build copies ConstructorIdRefDictionary into IdRefDictionary, then
 * creates the tree with every node passed through Init, which records it against its IdRef.
 */
namespace UiPath_VelriRen.General {
    /// <summary>
    /// Hidden from the designer's property browser, but still usable as an activity in workflows.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(false)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen.General")]
    [System.ComponentModel.DescriptionAttribute("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    [System.ComponentModel.DisplayNameAttribute("Check browser exists")]
    public class Check_browser_exists : System.Activities.Activity {
        /// <summary>
        /// The Category attribute puts this argument under the Input heading in the designer's
        /// property grid, next to ShouldMaximize, while Browser appears under Input/Output. As an
        /// InArgument, its value is evaluated by the workflow runtime when the activity executes
        /// rather than stored on the object, so one activity instance can run with a different
        /// string each time. A property left unset evaluates to default(string), which is null.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> URL { get; set; }
        
        /// <summary>
        /// Read only on the path that creates a browser. False logs a trace message instead of
        /// maximizing.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<bool> ShouldMaximize { get; set; }
        
        /// <summary>
        /// In/out: when the caller passes null, this is filled with the attached login-page
        /// browser. A non-null value is returned unchanged.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        public System.Activities.InOutArgument<UiPath.Core.UiElement> Browser { get; set; }
        
        /// <summary>
        /// Every setup step here targets this instance, so each new Check_browser_exists carries
        /// its own namespace list, assembly list, implementation delegate and compiled expression
        /// root, with nothing kept in static state. The TextExpression and
        /// CompiledExpressionInvoker helpers store their values as attached properties on the
        /// activity object, not on the tree that GetImplementation returns, so rebuilding the tree
        /// does not reset them. No activity tree exists when the constructor finishes; the body
        /// appears only once the runtime asks Implementation for it.
        /// </summary>
        public Check_browser_exists() {
            // This must exist before anything calls InitFromConstructor. GetImplementation also
            // copies it, so it must not be null when Implementation is invoked.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces determine how the VB expression text in the tree resolves names
            // such as LogLevel and the UIAutomationNext enums. Removing one can stop an expression
            // from resolving.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(
                this,
                new string[] {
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
                        "System.Windows.Markup",
                        "System.Xml",
                        "System.Xml.Linq",
                        "UiPath.Core",
                        "UiPath.Core.Activities",
                        "UiPath.Platform.ObjectLibrary",
                        "UiPath.Shared.Activities",
                        "UiPath.UIAutomationNext.Activities",
                        "UiPath.UIAutomationNext.Enums"});
            // Assemblies searched when resolving types named in expressions. Each entry is located
            // by simple name only.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(
                this,
                new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() {
                                // The array holds one AssemblyReference per assembly, in
                                // alphabetical order, and names both mscorlib and
                                // System.Private.CoreLib. Each name is parsed by the AssemblyName
                                // string constructor, and with no Version, Culture or
                                // PublicKeyToken given, those parts stay unset. A type used in a
                                // new expression needs its assembly listed here, and dropping an
                                // entry can leave an expression that uses a type from that
                                // assembly unresolved.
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
                                AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                        new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                        new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                        new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                        new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                        new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Diagnostics.Process")},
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
            // The activity tree is built lazily. The runtime calls GetImplementation when it needs
            // the body, and every call builds a new tree with a new IdRefDictionary.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Evaluates the VB expressions in the tree through a compiled root instead of parsing
            // the expression text at run time. The text "Browser is Nothing" and "ShouldMaximize"
            // must stay in step with what that root handles.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_bd94.Check_browser_exists_Expressions(this));
        }
        
        /// <summary>
        /// Builds the body of this activity. The result is a fresh tree on each call, so nothing
        /// here should depend on state from an earlier call.
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Each call starts from a fresh copy of the constructor's entries. Init adds to this
            // dictionary, and Dictionary.Add throws on a duplicate key, so reusing the previous
            // dictionary would fail the second time the tree is built with the same nodes. The
            // copy also keeps the constructor's entries out of reach of per-build changes.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Ordered sequence: log the start, end any "iexplore" process, then branch on Browser,
            // then log the end. The kill always runs, even when a Browser is passed in, so an
            // existing session is never passed through with legacy browser processes still alive.
            // The NApplicationCard runs only when Browser is Nothing. It opens or attaches to the
            // login page by URL in any browser (OpenMode IfNotOpen, Timeout 5) and writes the
            // attached element back into Browser through OutUiElement. The maximize or skip
            // decision runs inside that card's body, so ShouldMaximize has no effect when a
            // Browser is already supplied. In that case the Else branch only logs "Browser already
            // exists".
            return ((System.Activities.Statements.Sequence)(this.Init(new System.Activities.Statements.Sequence() {
                    Activities = {
                        ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.LogMessage() {
                                Message = new System.Activities.InArgument<object>(((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Start check if the browser already exists\"")))),
                                Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                                                Value = UiPath.Core.Activities.LogLevel.Info,
                                                Result = null,
                                                DisplayName = "Literal<LogLevel>"},
                                        EvaluationOrder = -1},
                                DisplayName = "Log Message"}, "LogMessage_1"))),
                        ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.KillProcess() {
                                ProcessName = new System.Activities.InArgument<string>() {
                                        Expression = new System.Activities.Expressions.Literal<string>() {
                                                Value = "iexplore",
                                                Result = null,
                                                DisplayName = "Literal<String>"},
                                        EvaluationOrder = -1},
                                Process = null,
                                AppliesTo = null,
                                ContinueOnError = null,
                                DisplayName = "Kill Process - internet explorer"}, "KillProcess_1"))),
                        ((System.Activities.Activity)(this.Init(new System.Activities.Statements.If() {
                                Condition = new System.Activities.InArgument<bool>(((System.Activities.Activity<bool>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("Browser is Nothing")))),
                                Then = ((System.Activities.Activity)(this.Init(new System.Activities.Statements.Sequence() {
                                        Activities = {
                                            ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.LogMessage() {
                                                    Message = new System.Activities.InArgument<object>(((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Create browser\"")))),
                                                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {
                                                            Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                                                                    Value = UiPath.Core.Activities.LogLevel.Info,
                                                                    Result = null,
                                                                    DisplayName = "Literal<LogLevel>"},
                                                            EvaluationOrder = -1},
                                                    DisplayName = "Log Message"}, "LogMessage_2"))),
                                            ((System.Activities.Activity)(this.Init(new UiPath.UIAutomationNext.Activities.NApplicationCard() {
                                                    TargetApp = new UiPath.UIAutomationNext.TargetApp() {
                                                            Selector = new System.Activities.InArgument<string>() {
                                                                    Expression = new System.Activities.Expressions.Literal<string>() {
                                                                            Value = "<html app=\'chrome.exe\' title=\'ACME System 1 - Log In\' />",
                                                                            Result = null,
                                                                            DisplayName = "Literal<String>"},
                                                                    EvaluationOrder = -1},
                                                            Url = new System.Activities.InArgument<string>() {
                                                                    Expression = new System.Activities.Expressions.Literal<string>() {
                                                                            Value = "https://acme-test.uipath.com/login",
                                                                            Result = null,
                                                                            DisplayName = "Literal<String>"},
                                                                    EvaluationOrder = -1},
                                                            BrowserType = UiPath.UIAutomationNext.Enums.NBrowserType.Chrome,
                                                            InformativeScreenshot = "87af4a6d807fa620894e182f26a223d1.jpg",
                                                            IconBase64 = @"iVBORw0KGgoAAAANSUhEUgAAACAAAAAgCAYAAABzenr0AAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAASJSURBVFhHvZdtbFNlFMePblYqvkYTRFyCLOrQhC9CjB80KCqaiCF80C+CRhIZClHJ3AsDt+6FjnbttIyXzRfI3NiYZIm46AcDm4XRN9a1XStu6waL2dgq2xhTTJZtj/9zy23vZltZafnwb/Pc3uf5/3ruec55LtEeZz90FRq/xWLPiwwgQipltYfHCRfWZg/lNXyMhQaac4LybYJ22ZOjfBbWZ4gyyXOEAcZJiwF+XHvM31jlubwx79fBzJw4Jc/NahnM3GkOisfZrYOZWuvw+ztODRRTCSJRJEV6NAjARJ/bxYamC2sAQFiEMCkuyXMBQDCXxGMAEAAIAKTa2wE/h8AfVwAUOcRL9f7tyQb42j2yPJUBCucC4MLrjb0fJQpgaHJm2crKzrbVDf4qHssAVc7LT0QFWJsgACHEQyllLkEfmgVtMYtdbUMnZACjbTg6wBvfhwHS9nur1Tq3EzvD+UpjrymSGWvFN7+bqeic416D25NS4tzMc1svXdtEm1sEVXgEfdKGjO8QMkC5LRAdYN3xMIBa77pGhdiWORax8khXIJI5a0mlV1CuRVAx7tW0H74OQOlfnRe07bSkpt5xzbwB7jN6LFSMrbLTJp6r7T4ZyZy17KBvStrbKDIPfOEpUADQ7paBDbnWwFMACOXAoVg5MAvA4LEpAFoimbMAMMP3MMBCvbtwDgABgIb/nr5NBqh2jSQPQFXWEQJYesAn1Hgsd+k6BPKpQgao8YwmGOCQb1oGUCsicI/RLegz5AZKsErn0skAdd7EA4QioATAvxa0G7Ufze1hU2ehDFCbaID0KACP8u5gANT9RV/GAXC/8YYBIj6CuADeVAAs2OuyS10LW2xVTfepSOasjGrfpASgxb2lTs1NASgrIZLIiwonKNsi1jT4f45kzko7EDZaaHDrbwrghaP+EMC7P/WfoE/PCso6K56t6xmMZM5K1SHb0copxypMzsBWGeCRfXEAPF8bBjjsG90ilVJuKngMXVcnH5trPiPECsqzcgmWttvFvyYXywCLTJ3zB3i5YRYAqcthnodF+OYCh8g/fek9vT2QUf/b2PLc1oFs4l5RgrnbzohnaruvAECaGysCNbEAXlO0YwZo/mNiK71zEhmO3zkfEGZVOULO4ywUGT5DsskHZjE2LV5VAqRxDvCjQR1YbPIW3FAEIgDQ28397bQDufAx2ipP4s7HB0xEhK+rNA6x8ZcBHQBICUBamGw/IyUxorRfBqj3zR+AmvsmVr3V1PfjgzqXuBu1PRX9fYnRM7Hphwvf9f8zpYJoLsCLR3uupO/rnHqyyidW1/mzZYAjnhjNKAYAAYAAQAAgABAACADE5lEACAAEAAJAqB0fdMYAwJEsdChNFsC3rpGMqAA4lK67BQB0Jx7jf4/lyOb1x/tKj50fW1phDzytt86WDjJAZZYhaWyIcM//qdL55+M66/D6VE5QJC+8JYDgqxkgUvDDAiTa7fjmMCVad0C0B+LaEXwdlF7NggN+V+PXJd5eTJcMyWvLnix89ECjUECS9vp3MjR7bXg6u/4FPqMYP5QOgtAAAAAASUVORK5CYII=",
                                                            IsExactTitleEnabled = false,
                                                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/wcDf3Q0Akk2heJsVkPvg2Q",
                                                            ContentHash = "VD3IYyGDj0a9ETmsdn2bvw",
                                                            Area = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("0, 0, 0, 0"))),
                                                            Title = "ACME System 1 - Log In"},
                                                    Body = new System.Activities.ActivityAction<object>() {
                                                            Argument = new System.Activities.DelegateInArgument<object>() {
                                                                    Name = "WSSessionData"},
                                                            DisplayName = "ActivityAction`1",
                                                            Handler = ((System.Activities.Activity)(this.Init(new System.Activities.Statements.Sequence() {
                                                                    Activities = {
                                                                        ((System.Activities.Activity)(this.Init(new System.Activities.Statements.If() {
                                                                                Condition = new System.Activities.InArgument<bool>(((System.Activities.Activity<bool>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("ShouldMaximize")))),
                                                                                Then = ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.MaximizeWindow() {
                                                                                        Window = null,
                                                                                        ContinueOnError = null,
                                                                                        DisplayName = "Maximize Window - ACME browser"}, "MaximizeWindow_1"))),
                                                                                Else = ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.LogMessage() {
                                                                                        Message = new System.Activities.InArgument<object>(((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Do not maximize browser\"")))),
                                                                                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {
                                                                                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                                                                                                        Value = UiPath.Core.Activities.LogLevel.Trace,
                                                                                                        Result = null,
                                                                                                        DisplayName = "Literal<LogLevel>"},
                                                                                                EvaluationOrder = -1},
                                                                                        DisplayName = "Log Message"}, "LogMessage_5"))),
                                                                                DisplayName = "If - needs to be maximized"}, "If_2")))},
                                                                    DisplayName = "Do - open browser"}, "Sequence_2")))},
                                                    Timeout = new System.Activities.InArgument<double>() {
                                                            Expression = new System.Activities.Expressions.Literal<double>() {
                                                                    Value = 5,
                                                                    Result = null,
                                                                    DisplayName = "Literal<Double>"},
                                                            EvaluationOrder = -1},
                                                    InUiElement = null,
                                                    OutUiElement = new System.Activities.OutArgument<UiPath.Core.UiElement>() {
                                                            Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>() {
                                                                    ExpressionText = "Browser",
                                                                    Result = null,
                                                                    DisplayName = "VisualBasicReference<UiElement>"},
                                                            EvaluationOrder = -1},
                                                    InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.InBrowser,
                                                    AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.ByUrlInAnyBrowser,
                                                    OCREngine = null,
                                                    OpenMode = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NAppOpenMode>() {
                                                            Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NAppOpenMode>() {
                                                                    Value = UiPath.UIAutomationNext.Enums.NAppOpenMode.IfNotOpen,
                                                                    Result = null,
                                                                    DisplayName = "Literal<NAppOpenMode>"},
                                                            EvaluationOrder = -1},
                                                    CloseMode = null,
                                                    WindowResize = UiPath.UIAutomationNext.Enums.NWindowResize.None,
                                                    UserDataFolderMode = null,
                                                    UserDataFolderPath = null,
                                                    IsIncognito = null,
                                                    WebDriverMode = null,
                                                    Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V2020_2_OrLater,
                                                    ScopeGuid = "bcaad069-8b13-48f7-8496-1c287411ac5c",
                                                    ConnectionId = null,
                                                    ConnectionName = null,
                                                    IsAuthenticationRequired = false,
                                                    DisplayName = "Login",
                                                    ContinueOnError = null}, "NApplicationCard_1")))},
                                        DisplayName = "Sequence - Browser does not exist - create it"}, "Sequence_3"))),
                                Else = ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.LogMessage() {
                                        Message = new System.Activities.InArgument<object>(((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Browser already exists\"")))),
                                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {
                                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                                                        Value = UiPath.Core.Activities.LogLevel.Info,
                                                        Result = null,
                                                        DisplayName = "Literal<LogLevel>"},
                                                EvaluationOrder = -1},
                                        DisplayName = "Log Message"}, "LogMessage_3"))),
                                DisplayName = "If - Browser exists"}, "If_1"))),
                        ((System.Activities.Activity)(this.Init(new UiPath.Core.Activities.LogMessage() {
                                Message = new System.Activities.InArgument<object>(((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"End check if the browser already exists\"")))),
                                Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                                                Value = UiPath.Core.Activities.LogLevel.Info,
                                                Result = null,
                                                DisplayName = "Literal<LogLevel>"},
                                        EvaluationOrder = -1},
                                DisplayName = "Log Message"}, "LogMessage_4")))},
                    DisplayName = "Check_browser_exists"}, "Sequence_1")));
        }
        
        /// <summary>
        /// Node-to-IdRef entries collected during construction. They are seeded into
        /// IdRefDictionary on each build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {
            // Read at the start of every build, where its entries are copied into a new
            // IdRefDictionary. The internal setter lets code in the same assembly swap in another
            // dictionary after construction. Builds that start afterwards copy from the
            // replacement, while earlier IdRefDictionary instances keep what they already copied.
            // A null value here makes the Dictionary copy constructor throw ArgumentNullException
            // as the next build begins.
            get;
            // The constructor assigns a new empty dictionary as its first step. GetImplementation
            // never writes to this instance, because Init adds only to the per-build copy.
            set;
        }
        
        /// <summary>
        /// Same as Init, but records into ConstructorIdRefDictionary for nodes created in the
        /// constructor. Those entries become the starting contents of every IdRefDictionary. A node
        /// added twice throws.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Keys use object equality, which for activity nodes means reference equality unless a
            // node type overrides Equals, so a node counts as a duplicate only when the same
            // object is passed again. Values are not checked. For example, two different nodes may
            // both be given the IdRef "Sequence_1", and both Adds succeed.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // The node comes back typed as object, so callers cast it to the type they built, as
            // GetImplementation does with its Sequence and Activity casts. A cast to the wrong
            // type throws InvalidCastException at that call site.
            return node;
        }
        
        /// <summary>
        /// Per-build map from each tree node to its IdRef, replaced on every GetImplementation
        /// call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {
            // The constructor never assigns this property, so it is null until the first
            // GetImplementation call, and calling Init before then throws NullReferenceException
            // at the Add. After a build, it holds the constructor seed plus every node registered
            // in that build. With an empty seed, the current tree gives 13 entries.
            get;
            // Each build assigns a new dictionary rather than clearing the old one. Code holding a
            // reference to an earlier dictionary keeps that build's node-to-IdRef pairs, and those
            // earlier nodes stay reachable through it.
            set;
        }
        
        /// <summary>
        /// Records the IdRef for a node built in GetImplementation and returns the same node, so it
        /// can wrap any constructor expression inline. Each node may be registered only once per
        /// build. A second Add with the same node throws ArgumentException.
        /// </summary>
        private object Init(object node, string idRef) {
            // Each argument to Init is a fully constructed node, including its object initializer,
            // so children are registered before their parents. Traced through the tree, the order
            // is LogMessage_1, KillProcess_1, LogMessage_2, MaximizeWindow_1, LogMessage_5, If_2,
            // Sequence_2, NApplicationCard_1, Sequence_3, LogMessage_3, If_1, LogMessage_4 and,
            // last, the root Sequence_1. If one Add throws partway, the entries added before it
            // remain in IdRefDictionary and GetImplementation ends with that exception.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the same object lets Init sit inline inside collection and property
            // initializers without extra variables. The dictionary keeps its own reference to the
            // node, so the node stays reachable for as long as this IdRefDictionary is kept.
            return node;
        }
    }
}
