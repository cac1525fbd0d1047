/*
 * Defines a workflow activity that logs a start message, runs a separate navigation workflow with
 * the browser element and the timeout, and then attaches to that browser. Inside the browser it
 * clicks the button that shows all invoices and reads the resulting web table into
 * ExtractedInvoices, then logs an end message. The constructor only registers the namespaces and
 * assemblies that the Visual Basic expressions need, and hands the runtime a compiled-expression
 * root. The activity tree itself is built later by GetImplementation, and every node it tags
 * passes through Init, which records an IdRef key in IdRefDictionary. The three public arguments
 * are never read directly in C#. They are reached only through expression text that names them, so
 * a renamed argument must also be renamed in those strings.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Data;
using System.Drawing;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.ExtractData;

namespace UiPath_VelriRen.Invoices {
    /// <summary>
    /// Derives directly from Activity, so its run-time behavior is entirely the tree that
    /// Implementation returns; there is no execution logic of its own. All three arguments carry
    /// RequiredArgument, so the workflow runtime reports a validation error when a caller leaves
    /// any of them unbound. The Category and DisplayName attributes place the activity in the
    /// designer.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen.Invoices")]
    [System.ComponentModel.DisplayNameAttribute("Download all invoices")]
    [System.ComponentModel.DescriptionAttribute("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Download_all_invoices : Activity {
        /// <summary>
        /// Integer timeout that is converted to a double for the click and the card.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<int> TimeoutDesired { get; set; }

        /// <summary>
        /// Table of invoices, with one row for each row of the web table that was read, in the five
        /// columns named in the extraction metadata.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public OutArgument<System.Data.DataTable> ExtractedInvoices { get; set; }

        /// <summary>
        /// The browser element is passed to navigation and to the application card. The card writes
        /// the element it used back into this argument.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public InOutArgument<UiElement> Browser { get; set; }

        /// <summary>
        /// Builds no child activity itself. It only prepares how the tree and its expressions will
        /// be resolved once the runtime asks for them: the IdRef seed map, the imports, the
        /// assembly references, the lazy Implementation delegate and the compiled-expression root.
        /// </summary>
        public Download_all_invoices() {
            // Must be assigned before Implementation is set, because GetImplementation copies this
            // dictionary and its copy constructor throws on null.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // Imports in effect for every Visual Basic expression text in the tree. For example,
            // Convert in timeoutExpression resolves through System. An expression that uses a type
            // from a namespace missing here would not resolve.
            TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string> {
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
                "UiPath.UIAutomationNext.Enums",
                "System.Linq.Expressions"
            });
            // Assemblies that the Visual Basic expressions are resolved against. A type used in an
            // expression needs its assembly in this list.
            TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference> {
                new AssemblyReference {
                    // Each entry gives only a simple assembly name, with no version, culture or
                    // public key token. Full-framework names such as mscorlib sit next to newer
                    // runtime names such as System.Private.CoreLib in the same list.
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                new AssemblyReference {
                    AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}});
            // The activity tree is built on demand, not in the constructor, so it is created when
            // the runtime asks for it.
            this.Implementation = GetImplementation;
            // Gives the generated expression class to the workflow runtime so the Visual Basic
            // text expressions can be evaluated. It is set up once, per instance, in the
            // constructor.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_bd5b.Download_all_invoices_Expressions(this));
        }

        /// <summary>
        /// Builds the tree in two parts: first the card body (the click, then the extraction), then
        /// the root sequence that holds it. Because an object initializer runs before the Init call
        /// that wraps it, inner nodes are recorded first. IdRefDictionary therefore receives
        /// NClick_1, NExtractData_2, Sequence_2, LogMessage_1, InvokeWorkflowFile_1,
        /// NApplicationCard_1, LogMessage_2 and Sequence_1, in that order. The two targets and the
        /// cardBody delegate are never passed to Init, so they get no key.
        /// </summary>
        private Activity GetImplementation() {
            // Each build starts from a copy of the entries recorded in the constructor, so calling
            // GetImplementation again does not stack Init entries from an earlier build onto the
            // same map.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // Visual Basic source text with its quotes included. Once VisualBasicValue<Object>
            // evaluates it, the logged message is the plain text inside the quotes.
            string startMessage = "\"Start downloading all invoices\"";
            // Label only. It names the Literal<LogLevel> expressions of both log steps, each of
            // which is fixed at Info, and does not affect the value.
            string logLevelLiteralDisplayName = "Literal<LogLevel>";
            // Both log steps share this display name. They are told apart only by their keys,
            // LogMessage_1 and LogMessage_2.
            string logMessageDisplayName = "Log Message";
            // The doubled backslash is a C# escape, so the runtime value has one backslash between
            // the folder name and the file name. The path has no drive or root.
            string navigationWorkflowFileName = "Navigation\\Navigate to search for invoice.xaml";
            // One label shared by every Literal<String> in the tree: the workflow path, both scope
            // selectors, the full and fuzzy selectors, the extraction metadata and the extraction
            // settings.
            string stringLiteralDisplayName = "Literal<String>";
            // Set as AssemblyName on the invoke step, next to the workflow path above.
            string workflowAssemblyName = "UiPath.VelriRen";
            // Expression text naming the Browser argument, used three times. The invoke passes it
            // as an InOut reference. The card reads it as its input element and writes back
            // through it as its output element, so Browser may hold a different element after the
            // card than before.
            string browserExpression = "Browser";
            // Label for the writable VisualBasicReference<UiElement> expressions. The card's
            // InUiElement reads through a VisualBasicValue and carries no display name.
            string uiElementReferenceDisplayName = "VisualBasicReference<UiElement>";
            // Expression text naming the integer TimeoutDesired. It goes to the navigation
            // workflow unchanged as Int32, while the click and the card receive it through
            // timeoutExpression as a Double.
            string timeoutDesiredExpression = "TimeoutDesired";
            // Label for the invoke step, which runs in the current session (TargetSession Current)
            // with UnSafe set to false.
            string navigateDisplayName = "Invoke Navigate to search for invoice workflow";
            // Created with no handler here. Its Handler is assigned further down, after both
            // targets exist, and the root sequence passes it to the card as Body. Its single
            // Object argument is named WSSessionData.
            var cardBody = new System.Activities.ActivityAction<System.Object>() {Argument = new System.Activities.DelegateInArgument<System.Object>() {Name = "WSSessionData"}, DisplayName = "ActivityAction`1"};
            // Labels for the literals that make the click a single press of the left button with
            // no modifier keys, with ActivateBefore set to true.
            string keyModifiersLiteralDisplayName = "Literal<NKeyModifiers>";
            // Label for the NClickType literal, which is Single.
            string clickTypeLiteralDisplayName = "Literal<NClickType>";
            // Label for the NMouseButton literal, which is Left.
            string mouseButtonLiteralDisplayName = "Literal<NMouseButton>";
            // Shared by two Boolean literals with opposite values: the click's ActivateBefore
            // (true) and the extraction's ContinueOnError (false).
            string booleanLiteralDisplayName = "Literal<Boolean>";
            // Stored on the click target as InformativeScreenshot. It is a file name, separate
            // from the Base64 data that the Image search step uses.
            string showAllButtonScreenshot = "fadc34cffc69cb95f741f5ed9d99b3ca.png";
            // Scope for the click. Every search step for the button runs only inside a window
            // whose title matches this one, so a window with a different title yields no match for
            // any of them.
            string searchPageScope = "<html title='ACME System 1 - Search' />";
            // Stored on the click target as BrowserURL. The table target sets no such value.
            string searchPageUrl = "https://acme-test.uipath.com/invoices/search";
            // Identifier of the click target. The table target has its own separate one.
            string clickTargetGuid = "64b5547e-faf9-47d5-bd65-4a97e3ca3ca8";
            // First search step. It matches a BUTTON by its id alone, so changes to other
            // attributes do not affect this step.
            string showAllButtonSelector = "<webctrl id='buttonShowAll' tag='BUTTON' />";
            // Second search step. Besides the id it lists the type, the accessible name and the
            // visible text, and candidates are scored against FuzzyAccuracy 0.5 with at most 100
            // matches.
            string showAllButtonFuzzySelector = "<webctrl id='buttonShowAll' tag='BUTTON' type='button' aaname='Display All Invoices' check:text='Display All Invoices' />";
            // Base64 image data for the Image search step, compared at Accuracy 0.8. If the
            // button's look on the page changes and this data is not updated, only the two
            // selectors remain to find the button.
            string showAllButtonImage = "iVBORw0KGgoAAAANSUhEUgAAAIAAAAAhCAYAAAARfqOAAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAALfSURBVHhe7ZvbbQJBDEXTE1XQBV3QBEXQBVXQC0/x+NnorHRXF2s2gbBAtOORjnbisb2254Lyw1eTq+qVAqh83Qjgcrk0+/2+2W63yUg5Ho/tPWt1Ajifz81ms0kq4Xq9tvfeCQBllByTcbLb7dp77wRwOByKjsk4SQFUTgqgclIAlZMCqJwUQOU8LYDZbNZMJpMb5vN5d75cLpvpdHoTcy+r1arNVzr7K+v1us25WCxu7PSBTec8/Rzog36i/VmYl8/snQwigDhMBjVEQ68QALVScxTlJwXwSV4iAL84/waQXWjInJNDduWLAkBU8gHi4zcMtni5DmfyIb/sjwqAvdcjwcd5YMfGXrmF+yge8JeP18g7f7PHu/iNlwgAVKRfEE8Vjl2DUQPsNST8QPZ40cRqaPjowqilbwjk0zvxiUPH9ogAVI/qJMb7KsWoNheGC8D35NU7vF/yaS6xj77a+3i7ADQMxwcDyukCiPigeCqe2L4BuJ8uWmd6p+ylHF5/rFn9ery/I/bift6L8rif7NqDaqEGapf9Ud4qANmFGorD1EDi0PDzeA0NP128vyvisUIXOpQA2JMLP1CN7PGRv79H/cY80TeiWoiVrXQXP/HW/wEc7MSyj8NUTs/D3/IHHxrocvoGUKrDc+qdQwgAO7WRU/7eCzwiANlLNUXu9RMvEYAPxwfvxWHX8DmXjwbDEHxoGqj7uADYK042h1j3B+XhqT7c5r5AjfcIQHWDzsFjqEU9s1dtPk/lUX3yUY2cY4t1lGrvYxABqFnhBbkA2LuffDj3PBqyBsBeTQP+nle+/rfjA4tnxDDEIQWgc12Y8B5Advzcl1j5xJyyqw6QLdrv4WkBDEEc5l+In4TkPkYhAH0ySmfJz/wLASSfIwVQOSmAykkBVE4KoHJSAJWTAqgcfgHG6gTAL0VKjsk4OZ1O7b13AmDx8zCUUQpIxgH3yz1r3QggV30rBVD1appvnhaNtRv4wWEAAAAASUVORK5CYII=";
            // The single quotes are part of the value.
            string showAllButtonFriendlyName = "'Display All Invoices'";
            // The text up to the slash is identical to tableReference; only the part after the
            // slash differs between the two targets.
            string showAllButtonReference = "R-tCXHHCf02Oi2KphFNhyQ/PP4aymI2ikekidbIwcCjag";
            // Stored beside Reference on the click target. The table target carries its own
            // Reference and ContentHash pair.
            string showAllButtonContentHash = "RjAxPO9lWUGtJxdYDeSCtA";
            // Visual Basic source text, not a number. Both the click and the application card
            // evaluate it at run time to turn the integer TimeoutDesired into the double that
            // their Timeout arguments take. For example, TimeoutDesired = 30 becomes 30.0.
            string timeoutExpression = "Convert.ToDouble(TimeoutDesired)";
            // Display name of the click, keyed NClick_1. Its Timeout comes from timeoutExpression,
            // while the extraction sets no Timeout of its own.
            string clickDisplayName = "Click 'Display all invoices'";
            // Expression text naming the ExtractedInvoices output. It is bound through a
            // VisualBasicReference as the extraction's InOut DataTable, so the extracted table is
            // written straight into the caller's output. AppendResults is false, so results are
            // not appended to a table that is already there.
            string extractedInvoicesExpression = "ExtractedInvoices";
            // Label for the writable DataTable reference built from extractedInvoicesExpression.
            string dataTableReferenceDisplayName = "VisualBasicReference<DataTable>";
            // Defines five columns, each read as full text, with names taken from the longest
            // header. If a column is renamed here, the matching entry in ExtractDataSettings must
            // be renamed too.
            string extractMetadata = "<extract-table get_columns_name='1' get_empty_columns='1' columns_name_source='Longest'><column name='Invoice Number' attr='fulltext' /><column name='Vendor Tax ID' attr='fulltext' /><column name='Invoice Item' attr='fulltext' /><column name='Total' attr='fulltext' /><column name='Date' attr='fulltext' /></extract-table>";
            // Label for the MaximumResults literal. Its value, 0, is the row limit passed to the
            // extraction together with LimitExtractionTo Rows.
            string int32LiteralDisplayName = "Literal<Int32>";
            // Sets every column to text format, so Total and Date arrive as strings and have to be
            // parsed by the caller.
            string extractDataSettings = "<Table xmlns:xsi='http://www.w3.org/2001/XMLSchema-instance' xmlns:xsd='http://www.w3.org/2001/XMLSchema' Type='Table' AddCvHeader='true' IsScrollEnabled='false'>\n\t<Column xsi:type='DataColumn' ReferenceName='Invoice Number' ReferenceIdx='0' Name='Invoice Number'>\n\t\t<IsValidName>true</IsValidName>\n\t\t<ValidationErrorMessage />\n\t\t<IsExtra>false</IsExtra>\n\t\t<CanExtractSimilar>false</CanExtractSimilar>\n\t\t<Format xsi:type='TextColumnFormat' />\n\t</Column>\n\t<Column xsi:type='DataColumn' ReferenceName='Vendor Tax ID' ReferenceIdx='1' Name='Vendor Tax ID'>\n\t\t<IsValidName>true</IsValidName>\n\t\t<ValidationErrorMessage />\n\t\t<IsExtra>false</IsExtra>\n\t\t<CanExtractSimilar>false</CanExtractSimilar>\n\t\t<Format xsi:type='TextColumnFormat' />\n\t</Column>\n\t<Column xsi:type='DataColumn' ReferenceName='Invoice Item' ReferenceIdx='2' Name='Invoice Item'>\n\t\t<IsValidName>true</IsValidName>\n\t\t<ValidationErrorMessage />\n\t\t<IsExtra>false</IsExtra>\n\t\t<CanExtractSimilar>false</CanExtractSimilar>\n\t\t<Format xsi:type='TextColumnFormat' />\n\t</Column>\n\t<Column xsi:type='DataColumn' ReferenceName='Total' ReferenceIdx='3' Name='Total'>\n\t\t<IsValidName>true</IsValidName>\n\t\t<ValidationErrorMessage />\n\t\t<IsExtra>false</IsExtra>\n\t\t<CanExtractSimilar>false</CanExtractSimilar>\n\t\t<Format xsi:type='TextColumnFormat' />\n\t</Column>\n\t<Column xsi:type='DataColumn' ReferenceName='Date' ReferenceIdx='4' Name='Date'>\n\t\t<IsValidName>true</IsValidName>\n\t\t<ValidationErrorMessage />\n\t\t<IsExtra>false</IsExtra>\n\t\t<CanExtractSimilar>false</CanExtractSimilar>\n\t\t<Format xsi:type='TextColumnFormat' />\n\t</Column>\n</Table>";
            // Stored on the table target as InformativeScreenshot.
            string tableScreenshot = "779750cba13e7449f16353be064f23e5.png";
            // Scope for the table. It names the browser process as well as the results-page title,
            // while the click scope names only a title.
            string resultsPageScope = "<html app='msedge.exe' title='ACME System 1 - Search Results' />";
            // Identifier of the table target, distinct from clickTargetGuid.
            string tableTargetGuid = "ee278832-3fe2-4ec4-b9bf-40db7bd82593";
            // Matches by tag alone, with no id or other attribute. Any TABLE element inside the
            // scoped page can satisfy it.
            string tableSelector = "<webctrl tag='TABLE' />";
            // The single quotes are part of the value, as with the button's friendly name.
            string tableFriendlyName = "'Invoices Table'";
            // Shares its prefix up to the slash with showAllButtonReference.
            string tableReference = "R-tCXHHCf02Oi2KphFNhyQ/dmplaMg8XEicN56Ut1FneA";
            // Stored beside tableReference on the table target.
            string tableContentHash = "YD98cHTg60G5wMZQLs5ryA";
            // The same string is set as the card's ScopeGuid and as the extraction's
            // ScopeIdentifier, so the two stay paired only while both use this one variable.
            string scopeGuid = "531b3c4d-147d-4d22-9c38-0b9a96b1af08";
            // Display name of the extraction, keyed NExtractData_2. ContinueOnError is false on
            // that step, so a failed read is not passed over.
            string extractTableDisplayName = "Extract Table Data";
            // Label of the card body sequence, keyed Sequence_2. Both of its steps use interaction
            // mode SameAsCard, while the card itself is set to Simulate with AttachMode
            // ByInstance.
            string cardBodyDisplayName = "Do - download all invoices";
            // Display name of the card, keyed NApplicationCard_1. TargetApp is null, so the card
            // is pointed at the browser only through InUiElement.
            string applicationCardDisplayName = "Use Application/Browser 'Invoices'";
            // Quoted Visual Basic text, like startMessage. It is logged only when the card
            // finishes without throwing, because it is the last step of the root sequence.
            string endMessage = "\"End downloading all invoices\"";
            // The root sequence label matches the class name. The root declares no variables, so
            // every value flows through the three arguments.
            string mainSequenceDisplayName = "Download_all_invoices";
            // Click target. Search tries the strict selector, then the fuzzy selector (accuracy
            // 0.5, at most 100 matches), then the stored image (accuracy 0.8). This lets the
            // button still be found if its id is unchanged but other attributes have changed, or
            // if only its image matches.
            var clickTarget = new UiPath.UIAutomationNext.TargetAnchorable {
                Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.None,
                IsResponsive = false,
                InformativeScreenshot = showAllButtonScreenshot,
                ScopeSelectorArgument = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                        Value = searchPageScope, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                BrowserURL = searchPageUrl,
                SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.Default,
                PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Default,
                DesignTimeScaleFactor = 0d,
                Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V0,
                Guid = clickTargetGuid,
                FullSelectorArgument = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                        Value = showAllButtonSelector, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                FuzzySelectorArgument = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                        Value = showAllButtonFuzzySelector, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image,
                TargetType = UiPath.UIAutomationNext.Enums.TargetType.Target,
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                ImageBase64 = showAllButtonImage,
                DesignTimeRectangle = new System.Drawing.Rectangle(598, 377, 124, 29),
                IsNativeTextCaseSensitive = false,
                ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Button,
                Accuracy = 0.8,
                CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.None,
                FriendlyName = showAllButtonFriendlyName,
                Reference = showAllButtonReference,
                ContentHash = showAllButtonContentHash};
            // Table target. It uses only the strict selector, so if the table element is not found
            // there is no image fallback.
            var tableTarget = new UiPath.UIAutomationNext.TargetAnchorable {
                Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Interactive,
                IsResponsive = false,
                InformativeScreenshot = tableScreenshot,
                ScopeSelectorArgument = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                        Value = resultsPageScope, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.Default,
                PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Default,
                DesignTimeScaleFactor = 1.399999976158142,
                Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V2,
                Guid = tableTargetGuid,
                FullSelectorArgument = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                        Value = tableSelector, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector,
                TargetType = UiPath.UIAutomationNext.Enums.TargetType.Target,
                FuzzyAccuracy = 0.5,
                FuzzyMatches = 100,
                DesignTimeRectangle = new System.Drawing.Rectangle(546, 605, 1398, 8577),
                IsNativeTextCaseSensitive = false,
                ElementType = UiPath.UIAutomationNext.Enums.UIElementType.None,
                Accuracy = 0.8,
                CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.None,
                FriendlyName = tableFriendlyName,
                Reference = tableReference,
                ContentHash = tableContentHash};
            // Body of the application card. The click comes before the extraction because the
            // table is read from the page titled 'Search Results', which is checked by the table
            // target's scope selector. Running these in the other order would look for the table
            // on the search page.
            cardBody.Handler = (Activity)this.Init(new Sequence {
                Activities = {
                    (Activity)this.Init(new NClick {
                        KeyModifiers = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NKeyModifiers>() {Expression = new Literal<UiPath.UIAutomationNext.Enums.NKeyModifiers>() {
                                Value = UiPath.UIAutomationNext.Enums.NKeyModifiers.None, Result = null, DisplayName = keyModifiersLiteralDisplayName}, EvaluationOrder = -1},
                        ClickType = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NClickType>() {Expression = new Literal<UiPath.UIAutomationNext.Enums.NClickType>() {
                                Value = UiPath.UIAutomationNext.Enums.NClickType.Single, Result = null, DisplayName = clickTypeLiteralDisplayName}, EvaluationOrder = -1},
                        MouseButton = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NMouseButton>() {Expression = new Literal<UiPath.UIAutomationNext.Enums.NMouseButton>() {
                                Value = UiPath.UIAutomationNext.Enums.NMouseButton.Left, Result = null, DisplayName = mouseButtonLiteralDisplayName}, EvaluationOrder = -1},
                        CursorMotionType = null, VerifyOptions = null, AlterIfDisabled = null,
                        ActivateBefore = new System.Activities.InArgument<System.Boolean>() {Expression = new Literal<System.Boolean>() {
                                Value = true, Result = null, DisplayName = booleanLiteralDisplayName}, EvaluationOrder = -1},
                        InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard, Target = clickTarget, Timeout = new System.Activities.InArgument<System.Double>((new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>(timeoutExpression))), DelayAfter = null, DelayBefore = null, ContinueOnError = null, InUiElement = null, OutUiElement = null, ScopeIdentifier = null, InScope = null, Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V0, DisplayName = clickDisplayName}, "NClick_1"),
                    (Activity)this.Init(new NExtractData {
                        DataTable = new System.Activities.InOutArgument<System.Data.DataTable>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>() {ExpressionText = extractedInvoicesExpression, Result = null, DisplayName = dataTableReferenceDisplayName}, EvaluationOrder = -1},
                        ExtractMetadata = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                                Value = extractMetadata, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                        LimitExtractionTo = UiPath.UIAutomationNext.Models.ExtractData.LimitType.Rows,
                        MaximumResults = new System.Activities.InArgument<System.Int32>() {Expression = new Literal<System.Int32>() {
                                Value = 0, Result = null, DisplayName = int32LiteralDisplayName}, EvaluationOrder = -1},
                        NextLink = null, InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard, DelayBetweenPages = null, AppendResults = false, InUiElement = null, OutUiElement = null,
                        ExtractDataSettings = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                                Value = extractDataSettings, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1},
                        Timeout = null, DelayAfter = null, DelayBefore = null, Target = tableTarget,
                        ContinueOnError = new System.Activities.InArgument<System.Boolean>() {Expression = new Literal<System.Boolean>() {
                                Value = false, Result = null, DisplayName = booleanLiteralDisplayName}, EvaluationOrder = -1},
                        ScopeIdentifier = scopeGuid, InScope = null, Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V3, DisplayName = extractTableDisplayName}, "NExtractData_2")},
                DisplayName = cardBodyDisplayName}, "Sequence_2");
            // Root sequence, run in order: log start, navigate to the search page, click and
            // extract inside the browser card, then log the end. Navigation must finish first,
            // because the click target's scope selector expects the page titled 'Search'.
            return (Activity)this.Init(new Sequence {
                Activities = {
                    (Activity)this.Init(new LogMessage {
                        Message = new System.Activities.InArgument<System.Object>((new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(startMessage))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {Expression = new Literal<UiPath.Core.Activities.LogLevel>() {
                                Value = UiPath.Core.Activities.LogLevel.Info, Result = null, DisplayName = logLevelLiteralDisplayName}, EvaluationOrder = -1}, DisplayName = logMessageDisplayName}, "LogMessage_1"),
                    (Activity)this.Init(new InvokeWorkflowFile {
                        WorkflowFileName = new System.Activities.InArgument<System.String>() {Expression = new Literal<System.String>() {
                                Value = navigationWorkflowFileName, Result = null, DisplayName = stringLiteralDisplayName}, EvaluationOrder = -1}, AssemblyName = workflowAssemblyName, Arguments = new System.Collections.Generic.Dictionary<System.String, System.Activities.Argument>{{"Browser", new System.Activities.InOutArgument<UiPath.Core.UiElement>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>() {ExpressionText = browserExpression, Result = null, DisplayName = uiElementReferenceDisplayName}, EvaluationOrder = -1}}, {"TimeoutDesired", new System.Activities.InArgument<System.Int32>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>() {ExpressionText = timeoutDesiredExpression}}}}, TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, UnSafe = false, DisplayName = navigateDisplayName}, "InvokeWorkflowFile_1"),
                    (Activity)this.Init(new NApplicationCard {
                        OCREngine = null, Body = cardBody, TargetApp = null, Timeout = new System.Activities.InArgument<System.Double>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Double>() {ExpressionText = timeoutExpression}}, InUiElement = new System.Activities.InArgument<UiPath.Core.UiElement>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.UiElement>() {ExpressionText = browserExpression}}, ContinueOnError = null, OutUiElement = new System.Activities.OutArgument<UiPath.Core.UiElement>() {Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>() {ExpressionText = browserExpression, Result = null, DisplayName = uiElementReferenceDisplayName}, EvaluationOrder = -1}, InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate, AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.ByInstance, OpenMode = null, CloseMode = null, WindowResize = UiPath.UIAutomationNext.Enums.NWindowResize.None, UserDataFolderMode = null, UserDataFolderPath = null, IsIncognito = null, WebDriverMode = null, Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V0, ScopeGuid = scopeGuid, ConnectionId = null, ConnectionName = null, IsAuthenticationRequired = false, DisplayName = applicationCardDisplayName}, "NApplicationCard_1"),
                    (Activity)this.Init(new LogMessage {
                        Message = new System.Activities.InArgument<System.Object>((new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>(endMessage))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>() {Expression = new Literal<UiPath.Core.Activities.LogLevel>() {
                                Value = UiPath.Core.Activities.LogLevel.Info, Result = null, DisplayName = logLevelLiteralDisplayName}, EvaluationOrder = -1}, DisplayName = logMessageDisplayName}, "LogMessage_2")}, Variables = {
                }, DisplayName = mainSequenceDisplayName}, "Sequence_1");
        }


        /// <summary>
        /// Seed map for IdRefDictionary. It has to be created before GetImplementation runs,
        /// because that method copies it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records IdRef keys for nodes built in the constructor. Dictionary.Add throws if the same
        /// node object is added twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef) {
            // Adds to the seed map, which GetImplementation copies at the start of each build, so
            // entries recorded here also appear in every build's IdRefDictionary. A null node
            // throws ArgumentNullException.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the same object so that the call can wrap an expression inline.
            return node;
        }


        /// <summary>
        /// Replaced by a new copy on each GetImplementation call, not cleared. After a build it
        /// holds the seed entries plus the eight keys that Init adds, for example NClick_1 for the
        /// click.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Records the IdRef key of a node built in GetImplementation. Dictionary.Add throws on a
        /// duplicate key, so a node object can be passed here only once for each build.
        /// </summary>
        private object Init(object node, string idRef) {
            // Dictionary.Add throws ArgumentNullException for a null node. The map has to exist
            // already, which GetImplementation ensures by assigning it before its first Init call.
            this.IdRefDictionary.Add(node, idRef);
            // Returns the node typed as object, which is why every call site casts it back to
            // Activity.
            return node;
        }
    }
}
