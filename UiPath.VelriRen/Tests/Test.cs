/*
 * Builds a workflow activity whose body is a sequence that invokes two workflow files in order:
 * first a browser check, then a login. Both calls share one Browser variable, passed by reference.
 * The constructor sets the namespaces and assembly references that the Visual Basic text
 * expressions need, registers a compiled-expression root, and hands over a delegate that builds
 * the activity tree later, on demand. Each node built is recorded with an id-ref string in
 * IdRefDictionary, which is rebuilt from ConstructorIdRefDictionary on every build.
 */
#pragma warning disable
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Reflection;
using System.Security;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
namespace UiPath_VelriRen.Tests {
    [Browsable(false)]
    [Category("UiPath.VelriRen.Tests")]
    [DisplayName("Test")]
    [Description("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Test : Activity {
        /// <summary>
        /// Display name given to every string Literal expression made by LiteralArgument, including
        /// the workflow file names.
        /// </summary>
        private const string StringLiteralDisplayName = "Literal<String>";
        /// <summary>
        /// Set as AssemblyName on each invoke created by CreateInvoke.
        /// </summary>
        private const string ProjectAssemblyName = "UiPath.VelriRen";

        /// <summary>
        /// Namespaces in scope for the Visual Basic text expressions, such as the Browser reference
        /// and the Password expression.
        /// </summary>
        private static readonly string[] ImportedNamespaces = new string[] {
            "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities",
            "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation",
            "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic",
            "System.Collections.ObjectModel", "System.ComponentModel", "System.Data", "System.Diagnostics",
            "System.Drawing", "System.IO", "System.Linq", "System.Net", "System.Net.Mail",
            "System.Runtime.Serialization", "System.Security", "System.Windows.Markup", "System.Xml",
            "System.Xml.Linq", "System.Xml.Serialization", "UiPath.Core", "UiPath.Core.Activities"
        };

        /// <summary>
        /// Simple assembly names that the constructor turns into AssemblyReference entries, one per
        /// name.
        /// </summary>
        private static readonly string[] ReferencedAssemblies = new string[] {
            "Microsoft.Bcl.AsyncInterfaces", "Microsoft.VisualBasic", "mscorlib", "PresentationCore",
            "PresentationFramework", "System", "System.Activities", "System.Collections", "System.ComponentModel",
            "System.ComponentModel.Primitives", "System.ComponentModel.TypeConverter", "System.Core", "System.Data",
            "System.Data.Common", "System.Data.DataSetExtensions", "System.Drawing", "System.Linq", "System.Memory",
            "System.Net.Primitives", "System.ObjectModel", "System.Private.CoreLib", "System.Runtime.InteropServices",
            "System.Runtime.Serialization", "System.ServiceModel", "System.ValueTuple", "System.Xaml", "System.Xml",
            "System.Xml.Linq", "UiPath.OCR.Activities.Design", "UiPath.System.Activities",
            "UiPath.UiAutomation.Activities", "UiPath.UIAutomationCore", "UiPath.Workflow", "WindowsBase"
        };

        public Test() {
            // Must be set before Implementation runs, because GetImplementation copies it and a
            // null source would make the Dictionary constructor throw.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            TextExpression.SetNamespacesForImplementation(this, ImportedNamespaces);
            TextExpression.SetReferencesForImplementation(this,
                ReferencedAssemblies.Select(name => new AssemblyReference { AssemblyName = new AssemblyName(name) }).ToList());
            // Only stores the delegate; the sequence is built each time the runtime calls it, not
            // here.
            Implementation = GetImplementation;
            // Registers an expressions object, constructed with this activity, as the
            // compiled-expression root for the implementation.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_cf7a.Test_Expressions(this));
        }

        private Activity GetImplementation() {
            // A fresh copy per build keeps the constructor entries without piling up nodes from
            // earlier builds.
            IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);

            // Declared on the sequence so both invokes bind to the same variable. The browser
            // check can set it through its InOut argument, and the login then reads that value.
            var browser = new Variable<UiElement> { Name = "Browser", Modifiers = VariableModifiers.None };
            var extracted = new Variable<DataTable> { Name = "Extracted", Modifiers = VariableModifiers.None };

            var sequence = new Sequence();
            sequence.Variables.Add(browser);
            sequence.Variables.Add(extracted);

            // Runs before the login step; reordering would pass the login an unset Browser.
            var checkBrowser = CreateInvoke("General\\Check browser exists.xaml");
            checkBrowser.Arguments = new Dictionary<string, Argument> {
                { "Browser", BrowserReference() },
                { "ShouldMaximize", LiteralArgument(true, "Literal<Boolean>") },
                { "URL", LiteralArgument("https://www.google.com", StringLiteralDisplayName) }
            };
            checkBrowser.DisplayName = "Invoke Check browser exists workflow";
            sequence.Activities.Add(Init(checkBrowser, "InvokeWorkflowFile_3"));

            var login = CreateInvoke("Login Acme.xaml");
            login.Arguments = new Dictionary<string, Argument> {
                { "URL", LiteralArgument("https://portal.example", StringLiteralDisplayName) },
                { "Browser", BrowserReference() },
                { "Username", LiteralArgument("<username>", StringLiteralDisplayName) },
                { "Password", new InArgument<SecureString>(new VisualBasicValue<SecureString>("new System.Net.NetworkCredential(\"\", \"asdf\").SecurePassword")) },
                { "TimeoutDesired", LiteralArgument(5, "Literal<Int32>") }
            };
            login.DisplayName = "Invoke Login Acme workflow";
            sequence.Activities.Add(Init(login, "InvokeWorkflowFile_4"));

            sequence.DisplayName = "Test";
            // The root is registered after its children. Its id-ref is Sequence_1, while the
            // invokes use InvokeWorkflowFile_3 and InvokeWorkflowFile_4.
            return Init(sequence, "Sequence_1");
        }

        /// <summary>
        /// Holds the settings both invokes share. Callers still set Arguments and DisplayName, and
        /// null leaves those optional properties unset.
        /// </summary>
        private static InvokeWorkflowFile CreateInvoke(string workflowFileName) {
            return new InvokeWorkflowFile {
                WorkflowFileName = LiteralArgument(workflowFileName, StringLiteralDisplayName),
                TargetSession = InvokeWorkflowTargetSession.Current,
                UnSafe = false,
                AssemblyName = ProjectAssemblyName,
                ContinueOnError = null,
                Timeout = null,
                LogEntry = null,
                LogExit = null,
                ArgumentsVariable = null,
                Level = null
            };
        }

        /// <summary>
        /// Wraps a constant in a Literal&lt;T&gt;; for example, LiteralArgument(5,
        /// "Literal&lt;Int32&gt;") yields an InArgument&lt;int&gt; that evaluates to 5.
        /// </summary>
        private static InArgument<T> LiteralArgument<T>(T value, string displayName) {
            return new InArgument<T> {
                Expression = new Literal<T> { Value = value, Result = null, DisplayName = displayName },
                EvaluationOrder = -1
            };
        }

        /// <summary>
        /// Returns a new argument object on each call, so each invoke gets its own instance
        /// resolving the name Browser.
        /// </summary>
        private static InOutArgument<UiElement> BrowserReference() {
            return new InOutArgument<UiElement> {
                Expression = new VisualBasicReference<UiElement> {
                    ExpressionText = "Browser",
                    Result = null,
                    DisplayName = "VisualBasicReference<UiElement>"
                },
                EvaluationOrder = -1
            };
        }

        /// <summary>
        /// Entries gathered at construction time; empty unless filled elsewhere before a build.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary {
            get;
            set;
        }

        /// <summary>
        /// Maps each built node to its id-ref string; replaced on every GetImplementation call.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary {
            get;
            set;
        }

        /// <summary>
        /// Returns the node so registration can wrap construction inline. Dictionary.Add throws
        /// ArgumentException if the same node is registered twice in one build.
        /// </summary>
        private T Init<T>(T node, string idRef) {
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
#pragma warning restore
