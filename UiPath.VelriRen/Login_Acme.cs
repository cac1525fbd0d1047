using System;
using System.Activities;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Net;
using System.Net.Mail;
using System.Runtime.InteropServices;
using System.Security;
using System.Xml;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Activities;
using UiPath;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;

namespace UiPath_VelriRen
{
    /// <summary>
    /// Reusable login step. It makes sure the browser is ready, logs out any session already signed
    /// in, enters the credentials, submits them, and confirms the dashboard greeting. The body is
    /// built lazily by GetImplementation, so the arguments below are the only public surface a
    /// caller binds.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("UiPath.VelriRen")]
    [System.ComponentModel.DisplayNameAttribute("Login Acme")]
    [System.ComponentModel.DescriptionAttribute("UPTF000000B4eyI8SGVscExpbms+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8SW5pdGlhbFRvb2x0aXA+a19fQmFja2luZ0ZpZWxkIjpudWxsLCI8VG9vbHRpcD5rX19CYWNraW5nRmllbGQiOm51bGwsIjxWZXJzaW9uPmtfX0JhY2tpbmdGaWVsZCI6MX0=")]
    public class Login_Acme : System.Activities.Activity
    {
        /// <summary>
        /// Start address handed to the browser-check workflow. It is used only there: the greeting
        /// and login-page targets carry their own recorded addresses.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<string> URL { get; set; }

        /// <summary>
        /// Seconds, not milliseconds. It is converted to double for every UI activity's Timeout.
        /// Each wait is bounded separately, so the worst case adds up. With the default of 5, the
        /// card, two check-state waits, two type-into waits and one click can together take about 6
        /// × 5 = 30 seconds before failing.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<int> TimeoutDesired { get; set; }

        /// <summary>
        /// Typed as plain text into the email field. The same value is not used to build the
        /// greeting selectors, which match any name through a wildcard.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<string> Username { get; set; }

        /// <summary>
        /// Kept as a SecureString end to end and typed through SecureText, so the plain password
        /// never passes through a string argument of this activity.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.Activities.RequiredArgumentAttribute()]
        public InArgument<System.Security.SecureString> Password { get; set; }

        /// <summary>
        /// In/out because the browser-check workflow may replace the element, and the application
        /// card writes its final element back. After a run, the caller's variable holds whatever
        /// element the card ended on.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.Activities.RequiredArgumentAttribute()]
        public InOutArgument<UiPath.Core.UiElement> Browser { get; set; }

        /// <summary>
        /// Sets design-time default values and registers what the VB expressions need to compile.
        /// The workflow tree itself is not built here.
        /// </summary>
        public Login_Acme()
        {
            // Must exist before any InitFromConstructor call. GetImplementation copies this map as
            // the starting point for its own IdRef map.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Default for URL only; a value the caller binds replaces it. It goes into a
            // Literal<string>, so it is a constant C# string rather than VB text, and it needs no
            // surrounding quotes, unlike the log messages built in GetImplementation.
            string defaultUrl = "https://www.acme-test.uipath.com";
            // Designer display name for a Literal<string> node. It does not affect the value. The
            // URL and Username defaults share this one text.
            string stringLiteralDisplayName = "Literal<String>";
            // Default for Username, held in a Literal so the argument has a value bound from the
            // start. At run time the NTypeInto step reads Username through the VB expression
            // "Username", so it types whatever the caller binds, not this default.
            string defaultUsername = "user@example.com";
            // A VB expression rather than a literal, because a SecureString cannot be stored as a
            // constant. The default password is produced at evaluation time through
            // NetworkCredential.SecurePassword.
            string defaultPasswordExpression = "New System.net.NetworkCredential(\"\", \"asdf\").SecurePassword";
            // Display name for the TimeoutDesired literal only. It matches the Literal<Int32> type
            // that the literal node really has.
            string int32LiteralDisplayName = "Literal<Int32>";
            // Each default wraps a Literal with EvaluationOrder -1, the same pattern used for
            // every literal argument below. Keep it that way when adding arguments so all of them
            // are evaluated in the same order.
            this.URL = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = defaultUrl,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same Literal wrapping as URL. Because of it, this required argument already has an
            // expression bound when the activity is constructed.
            this.Username = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = defaultUsername,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Unlike the other three defaults, this one is a VisualBasicValue and is not wrapped
            // in a Literal, so no EvaluationOrder is set on it. Its text is VB and is served
            // through the compiled expression root bound at the end of the constructor. Editing
            // defaultPasswordExpression changes the text that root has to match.
            this.Password = new System.Activities.InArgument<System.Security.SecureString>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Security.SecureString>(defaultPasswordExpression));
            // An int literal of 5, which the shared timeout expression later turns into 5.0 for
            // every wait. Nothing here clamps the value: 0 or a negative number passes through the
            // same conversion unchanged, giving 0.0 or, for example, -3.0.
            this.TimeoutDesired = new System.Activities.InArgument<int>(new System.Activities.Expressions.Literal<int>()
            {
                Value = 5,
                Result = null,
                DisplayName = int32LiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Imports that the VB expression text resolves names against. The timeout text uses
            // the short name Convert, which is found through System. The UiElement expressions
            // rely on UiPath.Core. Removing an entry can leave an expression unresolved, even
            // though the C# code still compiles.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation((object)this, ((System.Collections.Generic.IList<string>)(new string[] {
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
                        "System.Net",
                        "System.Net.Mail",
                        "System.Runtime.InteropServices",
                        "System.Runtime.Serialization",
                        "System.Security",
                        "System.Windows.Markup",
                        "System.Xml",
                        "System.Xml.Linq",
                        "UiPath.Core",
                        "UiPath.Core.Activities",
                        "UiPath.Platform.ObjectLibrary",
                        "UiPath.Shared.Activities",
                        "UiPath.UIAutomationNext.Activities",
                        "UiPath.UIAutomationNext.Contracts",
                        "UiPath.UIAutomationNext.Enums"})));
            // Assemblies searched when the VB expressions are resolved. Types such as UiElement
            // and the UI automation enums must be reachable through one of these names.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation((object)this, ((System.Collections.Generic.IList<System.Activities.Expressions.AssemblyReference>)(new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("PresentationCore")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Net.Primitives")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                        new System.Activities.Expressions.AssemblyReference(){AssemblyName = new System.Reflection.AssemblyName("WindowsBase")}})));
            // The activity tree is created through a delegate, so the runtime calls
            // GetImplementation when it needs the body, not at construction.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Binds the precompiled expression root, so the VB expressions above are served by the
            // compiled class instead of being parsed at run time. If an expression's text is
            // changed here, the compiled root must match it, or it will not be found.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation((object)this, (System.Activities.XamlIntegration.ICompiledExpressionRoot)new Namespace_456d.Login_Acme_Expressions((System.Activities.Activity)this));
        }

        /// <summary>
        /// Builds the whole body: a start log, the browser check, the application card holding the
        /// login steps, and an end log. Every node is new on each call, so the Init map never holds
        /// nodes from an earlier build.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starts from a copy of the constructor's map, so adding body nodes never changes the
            // constructor map. Without the copy, a second build would add duplicate entries to the
            // shared dictionary.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The escaped quotes are part of the value. The text is compiled as a VB expression by
            // a VisualBasicValue<object>, so it has to be a VB string literal. Without the quotes,
            // VB would read the words as identifiers and the expression would fail to resolve. All
            // five log messages follow this rule.
            string startMessage = "\"Start logging into ACME\"";
            // One display name for the LogLevel literal of every log node. Five LogMessage nodes
            // are built below, and all of them reuse it.
            string logLevelLiteralDisplayName = "Literal<LogLevel>";
            // Shared by all five LogMessage nodes. The log steps differ only by their message text
            // and IdRef, not by their display name.
            string logMessageDisplayName = "Log Message";
            // Passed as a Literal, not VB, so it carries no quotes. The doubled backslash is C#
            // escaping for one folder separator. The invoke node pairs this path with AssemblyName
            // set to libraryAssemblyName.
            string checkBrowserWorkflowFileName = "General\\Check browser exists.xaml";
            string stringLiteralDisplayName = "Literal<String>";
            // Set as AssemblyName on both InvokeWorkflowFile nodes. The browser-check and logout
            // workflows are therefore both named relative to this same library.
            string libraryAssemblyName = "UiPath.VelriRen";
            // This one string plays three roles: it is the argument key in both invoked workflows,
            // the VB expression text that names this activity's Browser argument, and the card's
            // In and Out element expression. Renaming the Browser property without changing this
            // text breaks all of them.
            string browserArgumentName = "Browser";
            // Display name for the three VisualBasicReference nodes that bind Browser. Two sit in
            // the invoke argument maps and one in the card's OutUiElement.
            string browserReferenceDisplayName = "VisualBasicReference<UiElement>";
            // Key of an argument that only the browser-check workflow receives. It is bound to a
            // literal true below.
            string shouldMaximizeArgumentName = "ShouldMaximize";
            string booleanLiteralDisplayName = "Literal<Boolean>";
            // Used as both the argument key and the VB expression text. The callee's URL argument
            // therefore receives this activity's own URL argument, evaluated at run time.
            string urlArgumentName = "URL";
            string invokeCheckBrowserDisplayName = "Invoke Check browser exists workflow";
            // The application card's Body. It starts empty here, and its Handler is assigned only
            // after every target below has been configured.
            System.Activities.ActivityAction<object> browserAction = new System.Activities.ActivityAction<object>();
            // Delegate argument of type object, so it matches the ActivityAction<object> it is
            // attached to.
            System.Activities.DelegateInArgument<object> sessionDataArgument = new System.Activities.DelegateInArgument<object>();
            // Name of the single argument the application card passes to its body. The body never
            // reads it, but the card's Body must be an ActivityAction<object> to be accepted.
            string sessionDataArgumentName = "WSSessionData";
            // Display name in the CLR generic-type form, with a backtick and the type-parameter
            // count. It is text only.
            string browserActionDisplayName = "ActivityAction`1";
            // Shared by every Timeout below. An int of 5 becomes 5.0 seconds, and changing this
            // one string changes every wait at once.
            string timeoutExpression = "Convert.ToDouble(TimeoutDesired)";
            // Has no folder prefix, unlike the browser-check path, so the logout workflow sits at
            // the library's root. Like that path, it is passed through a Literal with no quotes.
            string logoutWorkflowFileName = "Logout Acme.xaml";
            // The logout workflow receives the raw int through a VisualBasicValue<int>, not the
            // converted double that the UI activities here get.
            string timeoutDesiredArgumentName = "TimeoutDesired";
            // Display name of the invoke node that runs only in the branch for an existing
            // session.
            string invokeLogoutDisplayName = "Invoke Logout Acme workflow";
            // The branch that the first NCheckState runs when the greeting is found, that is, when
            // a session is already open.
            string alreadyLoggedInBranchDisplayName = "Target appears";
            // A VB string literal logged only when the first check does not find the greeting. The
            // quotes are required for the same reason as in startMessage.
            string notLoggedInMessage = "\"Not already logged in\"";
            // The branch that runs when the greeting does not appear within the timeout.
            string notLoggedInBranchDisplayName = "Target does not appear";
            // Created empty here and filled property by property further down, before it is
            // assigned as the first NCheckState's Target.
            UiPath.UIAutomationNext.TargetAnchorable alreadyLoggedInTarget = new UiPath.UIAutomationNext.TargetAnchorable();
            // File name of the screenshot stored with this target. The success-check target uses
            // the same file name.
            string greetingScreenshot = "656fc4c2ceca049efb670f5d53ef8866.png";
            // The dashboard page title scopes the greeting search. The greeting is only looked for
            // in a window whose title matches this.
            string dashboardScopeSelector = "<html title='ACME System 1 - Dashboard' />";
            // Recorded page address set as BrowserURL on both greeting targets. It is separate
            // from the URL argument, so changing that argument leaves this value untouched.
            string dashboardUrl = "https://acme-test.uipath.com/";
            // Each target has its own GUID. The two greeting targets share their selectors, image
            // and descriptor, but not this value, so they remain two separate targets.
            string alreadyLoggedInTargetGuid = "8283739f-346c-4e4d-b83b-524d64ea96d4";
            // The wildcard stands for the signed-in user's name, so the same selector matches
            // whichever user the run logs in as.
            string greetingSelector = "<webctrl tag='H1' aaname='Welcome, * to System 1.' />";
            // The fuzzy form also checks the heading text. It is tried only when the strict
            // selector fails, at the FuzzyAccuracy set on the target.
            string greetingFuzzySelector = "<webctrl tag='H1' aaname='Welcome, * to System 1.' type='' check:text='Welcome,*to System 1.' />";
            // Base64 image text for the Image search step, the last fallback after both selectors
            // fail. The two greeting targets share it, so replacing it affects the logout check
            // and the success check alike.
            string greetingImage = "iVBORw0KGgoAAAANSUhEUgAAA1YAAAAlCAYAAABBAniZAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAABRZSURBVHhe7ZzNkSbHrUWfTzJABsgAOcC9HJAB2muvvQygATSABsgFOUHFYfAqru4gf+rrHk6/nnsiENNdlZWZQCITQFWT//dLKaWUUkoppZQ30cKqlFJKKaWUUt5IC6tSSimllFJKeSMtrEoppZRSSinljbSwKqWUUkoppZQ30sKqlFJKKaWUUt5IC6tSSimllFJKeSP/U1j9/e9//+UPf/jDr8LPJ37++ef/tkf++te//nZnjT/zww8//Hb1ffha/ZbPDz4j/9n50L/+9a9f/fxPf/rTf9v+8Y9//LX9Tz/99FurPewB9hfP/PnPf/6fcRGuM8Y///nPX/7973//9tTnI/VenTnY9S9/+cuvdlZb7M811qN8TvB/1tj3GsKeYX/c7rfybdHZ2vUqpXwP/E9h9bTo8UIMIQCe+Mc//vHf9jfF2xPU783cS3EU/Hc+xP7w5D6FRHAH9zNJvBGSyM9YQKSe03mAzbKdSwur94ECHvtzPn9rfvzxx+t9wj79qD7wkWz6reDs0lq1sCqlfA988aeAnjie0Nt2f4bkcwdvIG/bPkX9trAqT7kprNx3J1n5MwnFKwVVymdL0FK/qbDaFbLcK2+HwkT++d4vu55CUZVrzL5jXpLcq7T5aF92P5JNvwWshxdVSAurUsr3wBeF1W3hw8Gpdn6AnpI/JUpfIynSHFpYlafcFFbyXQl7RQnd6q359MWFhOtvf/vbr0nktMdIQNhHUyHHXvsspG6ZgGKbXZt+rXof8LfJvt8C32O7ubD2/me0H+3M/0g2/b1B9+lPnFtYlVK+B74orEjodBDuiiRPGEmA9HZuF+AIhnqGpPG9Ud8trMpTbgorv49QGO3wvYSwR05/LpiwZ3JunyVRc50mvTw5lXy0LxOfgY9SBPjXqpsXCPiCF2K7F4G/N99jYcVZlV+pXFpYlVK+B74orG6LHx2gJIv+O7JKfrwYe5pg3qC+W1iVp7xSWO0ShfyTJvbHW4qCTFg+UhL5Kq4PclNYlffnoxQBjK15nF5aCL78foS5J99jYSV9JeQPvj4trEop3wNfFFagr0+7P9fTm0ISPvBEchUUPTmkgFtB0TUlunwB2CWn3nYF43LY558q8Myp2GNs5jDNjeB5MzcFWWzkf+qFPbGPJ8z0R3utB8K8d18Shd4e+rP8zLXfK8DJ1mkvBD2Yy84PgDXBTq4Hwu/0e/IJgc6M52+46Ve2mNYUPEHaiSdPzMfHYdwkfRx9tG/oS9cR9U0/urZ66SE9pz/FYTz62tmLe/Jx1wGhT8a9fSmitdPz8nGtufeNSM/UfyWv+LHr53093RusFe3TL+n35JM5NmNqXr5u9M3+8b60r9OPV2fujpNvT7bQnvZ5Mhd0uvWLFb7u2OIG6YCt/Bmf3+mM8T85RTdn0hdZrfMrNqUPdE+bnvaaj6V+f28fcnzM6SybdC+llM/GWFhx6OownIKSByIdoBzcusbzE0pCOPgn6FdtVkIwWL2tVxuC3gRByvuahLllsAT09EA0CfdXgVBtCDRu3xTpd7LFysZAIJ2ecdk9/x7c2Foy2ezGFyQ7n4CTPbBFJrvyoVOiJGFdha9v+iLzzCTNhcTIkxFECQl+6T6Ye3PnVy4re7EO3v9OVvsEuJ72TJn8QzZM/VfyNFGj/Y1+mVw7p/WTMM7qLEjbsOY7X6cv1vq0p3bznjj5dtr3Zl3QY7cXd/Cc+kHnp+vrYFP1xc87/HzwPXWzH7jv+j616c0Yq73mYxGfdn6pPk7jrXz2BtY+n3efect6llLK/xfGworDcXfQ+mHpB74Odg7YhIClZ6YEgODkBz7JB2NzGBM0PGnMYCb82cR1QuiPfumfex6U+NmhnT+7mxsy2Uz3pCM2IuCrD0+2GF+Jls8Tu7uNpnHSTtiaZ5FM4Gj7NWAsjXEruZ4+zxtB1yn5uE3SU+RDt7owDrifMydP1PjZ128lqbvr5fr4+j/Vk3k4Pu9bmfYZuC8/EdnwVhfW5panPqm5OHlG3ci0x16xz+1+eGIT/Ir2XoQwX64h7ndefKidn5+uEzaazucb0jb8zvye9sfc1Qe226E19XPf9yr/+jmK3vklVrZ6YlPspjZqt7Ipc/NngXa6r7nyDM+qD/cbzTn1YVy1QfzMeiu+lxmrlFI+O2Nh5UGJQzdREZIFiB+iGQg9iBA8Eg8iU+EFHkimYKl79OVkkFwFaQ+WzBewhZ716wk6qQ3tMzjpHjIFScjkaRrLx2G+Ttpn0pNxJz3fE19LBH1lD8b3pEPiiazriGBP95mbPoAxs433pX58fSXpQ5BtpkTB90D6sfbNE0k/Z011T3sTPVIH7nEdsEMmT4jPPxNn5ur+c9MH+D6XeF/0k2NJcv3cnyWvknsr5zStDdfFZGN+R1/Zmf58b0ncdyH3B8L4suVqPgj9a17THpjO6xNu51wD8Pvo7H7h+Loy/1fAlivdGRvbMcfVHBz311V7P2v8LHTbpo8L3+u0d042TX9KHxE+Rq6tjzHdB3zF26zWz9cudXkLPv+VHUsp5TMxFlag4JaJHQFBB2UGDA5s3cvD2YNc4gFiSmgdP6izKFj14UFyCnKCIKTgrfn7s6ekxeeWSbWuIzeBOosmR21ST37XvV0Q86Ce6/seYEfWBnvRvxJBJ5Mnt63bAVmtGdfpB1uTmCjBFZnAr5KKqRiY/DDbTDZ2vVzvaQzWWPNh7r5HvE2iez5H+sFXac8cEt+3Et8/7jvIyn9oh2D7k/4Iv+e6wKRrrjP9Z5tXSNvjBzmnyT6+h9MnV74EqRttnbQ1knvEE36Jr7fIvqY2J9zO017Dp3TffWbC57MqFm5gnCyGU7ArazSdL+A2zPNYaK3SJ3y9J/8F+Qw673x3sqn3P9133Kauq48x+bTw5zMui9N8X8X1ZIxSSvnsLAsrT0r9wPYkZUosOOC5lwFeQTKvg491CsYEFrX1ZBx0PcfwwLIKPis8qVgFcKFAi2TBouvICg9CqwAIauN6+thTYp148nfS62vga4K4LplU4lOvJGk5RvqLk0mcz0f4fSQThd0aZP+r5CULk6md7k1z3OH9It6370GEeawKhx3eB7JKxH0fS1JXT/Ykr+B7GFn5AfZEmAdj+1lxu37gfiBxO6RfTus46T6dCczD2zz1CfCxJr10pueZNuF7d7ffbsEHmVPazIX5rfxM60abxNcp5+ov1F7ZCyeb+j53P5vwmOt6+hi7dXfbrfQ4zfdV3D8Zo5RSPjvLwsoDpCe1SsinQAW6jyhgeBI1JQd+8BM4OIB3oraZvOp6Bhldv0kMEk+obnBdHF3bBcDbIDT15XbhuttrEl+nV4qWp+ALjLtKktIuWWB4O/pgzqeEJJ9dJV+QyXfOB/w+gj4Ov+uevyH368jOD90HkBzDk8Fpjg77Djsxl8mejCVoqwTahWvYhrY5lyT1RHZFe47n84Gpv1dI3XOcE1MReLJF+rj7Q96bCpBJ92nM9JeTT0z4WGkb1/2276ftn0BhQAyZ/Hk6x3Yv7bxgSduyz9I/tRcYf+fXsLMpeJ+03YkXeatzZefT7m8rbvt6ivsnY5RSymdnWViBDkQ/zBVspmQAPFgpkPm16Y1ZJhpPxNG1DOir6zc8fXYVxG76uQ1CU18eGJ/KewZSh3XHT7w4XUnahcQmi51JSLAYZyqysu3Opm57ZFonv49kf54AMSeRfe/snTon7KlVP9iAOdBHJoWT5PPszVVB60L/UxI7+eAO3ytIzudpfyuyj539J16ZR+rm/nTSG6Yx09+AZ73N5LcnfKzdGtzaTe1fmcsTKG7cltMLCy8MM2bJ11cvOtgPu7OLe8TGqcg62c37eSJu09u1cRuteGWdb6Av9csYpZTy2dkWVjqQCUBAoNEh6Ymj44FMB7S+jqwCmB/8T8XRNQ8+sLp+w9NnXRfnpp/bIDT15YHxqbxnIIVTQjLJyi74E8nLqVBgvCzas83Opm57ZJqP30eyv9X6uU9Mzzmup/ado72EeHHDfrwpplxW6878fJyVoJcXtDyXbXakXXI+T/tbkX089fdX5pG6uT+d9IZpTK4l7nOIj3OLj7Vbg1u7qf0rc3kK/udnTZ4B4PaWv3qc4mXEDvbW7iUP+y7HPdnNn38ibtPbtXH9V7yyzjfQl/pljFJK+exsCyt/Aw9+SE5v6YTeBCoIKPDlG0Nxc/DfoD48+ICuT4nqCQ/aN0j3bK9rOTfnNghNfX2twPiUTHQk2IUCiSSFJMTXHNnZRVBI0MfUP8J1JwuNnV0ycZrm4/eRXKPV+qWuq7XFNt4u94sng+gmsKc/J2Fc5oTd/FnJyU9YS+bEPFZFm89xmsfOj0/r4z4teQXfk8hJ72Sy3U4vyDX3MXf3xKT7NCbPepvJb0/4WDkX1/2mb3zmSXuB72idnq6P22Cyke8rfgZ/ZhfLEvrn2VxD34+wsyno3ivrJU5jCJ/ritu+nuJ2ntamlFI+G9vCyhMlDkUd0KcCheRXz3lgVlBL/O04Y76K+shg5YFFbyxXoBtCog2ecJ8CsCcVaSNd3wXS2yA09eV21ty/BVkcINOa+pogO7tM0Kf7jcTHyjGyUHGyWJvm4/eRXKPV+uU8pn2A72ShkW/SvR9PftIO6DL5ubdBniZQ6KTkV5IJpd9DVnve/VWS82G8bPMKWTSv9gf2Rj+9APD9fioCHT8HJP51Mf1h6mvSPf0NeNbbTH57wsea5iLd88XFBHqqL+x4i8eaPDtPeLyZbOR7S2uv/f6WsxL/8P3gY59sqvFz/zzhNIZwf1tx29dT3D+ntSmllM/GtrACBSSSDv18Cph5SOvnKdkDD8anQKe+lQA56iOTC5/DKtGDqTjxQmGXmIOPczs35zYIrfryIH8qUHmW9eTfU9snuA7IlCThB7tChnXA7tiQ5+lzYkpg3W7+xVUy6Tq1m9Yp2+QauR/7nD3xQ7C7Em10QFftLRfv34untClz9eem/emJq8TnyH3swDiszcr/XEeJw77xe/Q17ftsh+Q6M4ds8wq+hyVeNIm0I3MX0xqu9s1kAyfHmfx70n1aE571NpPfnvCxprm47+3OT3Dd5OO3+JmAL96Ab2nv8O8K18H3wmqOrCH7bDq/HLe/r8/Jpu5PJ101BrZ1+5/GEL4mK277esrKPqWU8lk5FlZKEggwTw5IBTsd6qcAdRNUCaI+jwzyup7JBUmUB98pIaJvD0DS0QM3skosMuHMxE3Xc27ObRBa9eUJJHaakkfwdpn0vZWpSEEvJdfYyddQ4rr4Okjow/VhDTOBZZ00DuTaqY2SKe5P80Wmdco2uUaesDE3QTt/7lZ4DnF7Tf472UF+io78nHZAlECt7MRzbs9p7dJOk648ozmzhp7kumg+YuprwvcNMq2dny8Ic6J/QMdpTn4O3dho8kkkk/f079QbJt01X+dG9xM+1mku6Jz+J7xYeOVcyTOUNVmdYcC83B+nuQvXQfZHlxW+jtpLCevufuV75WRT9NJ95kH7CWztfuf2OI0h3N9W3Pb1FPpSvysdSynlM3EsrAgqOhiRXTByMsE4HdYZQAgGjM1hjBC0836yu5d60J/6JoHyAElAdzLg+9y4l0nZFIj92RW3QWjXl88Fe7mezItndB+ZxvE2u3lMEPh9nW7FdUlfuJWpIM+1W0mON9nW7yOTbVaJVtr9FWGOU1J7q2OK78ncH7cyzccT7J2kzfOMwL5+H5nwfYNMa8c8vc1JSNgT7PzULyefTF+YzsZJ98nfbnQ/gZ/qefRDT8Zy/8015ZxRuzxXVn56Q56lCGvB+OiK0MYLKrU5kcU1fa5I+zOmznwkY0b2dWPT3HNuU/5NW6Sf+BwnHxK+Nitu+3oKfalfxtjhbV/x41JK+QgcCyt/s4b4m/gdBB5/7nSoAsE4g98kzMEDlND91aF8kzwSzKa+CXSnpIr7jDGhNruAcRuETn3dJLYK9hMeiG/WLTnZWWPndbf7rS9IpgRWnObDONlmsq3fRybbuO09QUG3TAZdGH/62iFhPru395mEpTB27slMRpnDyccltNv5xmk+6OP+jri9gP79PjKR/az2Bf3d6Mfz0xkA+OVuHSWMgz0n6N/bpt4w6T7Z+1b3EzknJOefY03CXnq1qBJP/BDZFUhO+v9uPwHz8PYrwdcnbmx6q+vJR6b7wuex4ravp7jPTP7reNtX/biUUr41x8IKPMHNwLDCCzICxy0kNARADlYPOMyBALY7nNV2dygzLwKxJ0eMQ1J7Ovh9bnpW43F9lYyBt11xG4Ru+uJ57JVJ4M1cXb+TTVaQXDG++w5zQUeNffNVE3+jXerBmjFPnjklSECbnI/bAj29/8m2fh+ZbON+j3iSyTjM13VBN7XhWbf9jc87FKv05/uG/nzP+j0k+2aO8nG3FcLv9H/yH0HfPh/tM83H/R3J9c81QSayn2nthOvnz0i31cuGhHa5v+STT/YXknrDpPvkB09038F80cf9Y5rX7vy8jQ03MB/6SxtrPNn5Zu8L35v0eYP0nfzltDef2jTHYI5cX+noPjL1K7zfFbd9PcX9c2cr8Lav+nEppXxrrgqr8v2hQHsKhuVLSKaUIJAc7ZLsp1CEeaJGcllKOeOF1XsWgaWUUopoYVVGSNhJQN76Zz3fIxRSXvxQXL2HHSlys99Syh36IsIees+XHaWUUopoYVW+QAl8/xzjdfLLEsKXrNWf9ezgGf8KhtD3K32V8j3iLzv487pSSinla9DCqnwBiQeJfN/qvo2puEL40sTbcwrY6UsWBRP3aEPbfJ4++yWxlD3sH4TzTPuwLyRKKaV8TVpYlfIVIYnL/yj9LcL/JKAFbylnpn3X/7aqlFLK16SFVSm/A3yByj/neyIUVPRRSrlD/50owpff2//jYymllPIqLaxK+R3haxMJHn+ixBv11Z/6cY9CjDfs/UJVSimllPLxaWFVSimllFJKKW/il1/+Azn0p302BaNbAAAAAElFTkSuQmCC";
            // This text also appears inside checkAlreadyLoggedInDisplayName. The two strings are
            // independent, so editing one does not update the other.
            string greetingFriendlyName = "'Welcome, user@example.com'";
            string greetingReference = "R-tCXHHCf02Oi2KphFNhyQ/ugBWyrkXnUWnpqmfDuLdxA";
            string greetingContentHash = "PezxMMCMrkql2tW4pyIpCw";
            // Display name of the first NCheckState. It describes the check, but the NCheckState's
            // behaviour comes from alreadyLoggedInTarget.
            string checkAlreadyLoggedInDisplayName = "Check App State 'Welcome, user@example.com'";
            // A bare identifier, with no quotes, so VB resolves it to this activity's Username
            // argument rather than to literal text.
            string userNameExpression = "Username";
            // Display name for the empty-field mode literal. Both NTypeInto nodes reuse it.
            string emptyFieldModeLiteralDisplayName = "Literal<NEmptyFieldMode>";
            // The email input is a TargetAnchorable, because it receives an Anchors list below.
            UiPath.UIAutomationNext.TargetAnchorable userNameInputTarget = new UiPath.UIAutomationNext.TargetAnchorable();
            // The label is a plain Target and is used only as an entry in the email input's
            // Anchors list.
            UiPath.UIAutomationNext.Target userNameLabelAnchor = new UiPath.UIAutomationNext.Target();
            // Anchor for the email box. The label's position helps pick the right input when
            // several inputs match the selector.
            string userNameLabelSelector = "<webctrl idx='1' tag='LABEL' />";
            // Adds the accessible name and a text check, so the label can be found by its visible
            // "Email:" text at the 0.5 fuzzy threshold.
            string userNameLabelFuzzySelector = "<webctrl type='' tag='LABEL' aaname='Email:' check:text='Email:' />";
            // Base64 image text that the anchor falls back to when its fuzzy selector finds
            // nothing.
            string userNameLabelImage = "iVBORw0KGgoAAAANSUhEUgAAACgAAAAVCAYAAAA0GqweAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAEFSURBVEhL7ZKNDYMgEIXdyTFcwzHcwikcwzFco00T/4DeQ89ekSa1NIUmvuSFA87HJ5qZxHUChuoEDNV/ARZFYfI837lpmrUjXDgDhqqqsvld19m5TztAfvgX+iogbhFhHMp1WZbbvG3btfv5a8hMeYYLiBp5UocBOYDD67q2c3ePa0Bjj3+TYEA0uYYYkA9yw30vJ/P4RWSfm+HT4Rt8B5D3AMU3mBQg1t1PnBSgrOVtQr49zkD90T+I8COA3AvjQIzoh4IAU9RLQK21MOZxvAOktYepIzakBaRxs6JVtY6ziu9sgVo8kUcq4IHcz/GdgXKiKxtnYxduozbXQVlf4D6mlbkDj9rLzxAIc+sAAAAASUVORK5CYII=";
            string userNameLabelFriendlyName = "'Email:'";
            // File name of the screenshot stored with the email input target.
            string userNameInputScreenshot = "f4bd177aa92c0a9f5db0d3f21c2c896e.png";
            // Login page scope, shared by the email, password and button targets. If the page
            // title changes, all three stop resolving.
            string loginPageScopeSelector = "<html title='ACME System 1 - Log In' />";
            // Recorded address shared as BrowserURL by the email, password and button targets. All
            // three live on the same login page.
            string loginPageUrl = "https://acme-test.uipath.com/login";
            // GUID of the email input target. It is unique among the five targets built here.
            string userNameTargetGuid = "f97b8999-ce00-44e6-9625-b08f3008364f";
            // Matches any input of type email in the login-page scope. The fuzzy form on the next
            // line adds the "Email:" accessible name, which narrows the match.
            string userNameInputSelector = "<webctrl tag='INPUT' type='email' />";
            string userNameInputFuzzySelector = "<webctrl tag='INPUT' type='email' aaname='Email:' />";
            // Base64 image text used when both selectors for the email input fail.
            string userNameInputImage = "iVBORw0KGgoAAAANSUhEUgAAAaAAAAAhCAYAAACfrX+QAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAALgSURBVHhe7d3JattQFIdxPW237Tbb9hnyGu2mDc0mpXTKphQKLRkcZ3Q8yBotydbVlU7PvRk2hULAqjbfDz4SQvZ/jqLgoLGdbLTSdJJtWokqK2FhZa5NV43c5o1MiYiIntDMp1uyutuUWLcl142pTCu1FWlakaBuOinqVuJ1KzP9xau0kXFk5HRZy4l2HBoiIqIn5jbEyEg710250W1Z6BAlujXu4Kn18AlKNz5VK7dZI98nG3l5EMmLtwt59mZORES0lXa/pXJwVvmrKNURqvT4CVI9iaZ6+RxerWVnP5R3v2KZx5lkGRER0Xba+53Icz1uvl6s/SW0qnWA3N98rlMju4epvP6ZiDFG2rYlIiLaWtZa+TjK/RO2Sd74R3HBorQyjo3/YVpsBACAPhQb6x/HXSZGlnr8BDM9hU6Xxv/QXT8AAPSh6zq/Ne7oCfX4Cdyr1u5tBQYIANCnhwEa6QAtioYBAgD8H48DFBmZ6/YEtysrRwwQAKBnDBAAYBAMEABgEAwQAGAQDBAAYBAMEABgEAwQAGAQDBAAYBAMEABgEAwQAGAQDBAAYBAMEABgEAwQAGAQDBAAYBAMEABgEH8PUM4AAQD69zBAZ1Eji8J/IqqVk5CP5AYA9OtxgGIdIPeR3HMdoNMlAwQA6NfDAJ3rAIXuI7nDspVxxAABAPpV1q3fmsvESOQuoKhq5Tpt5NVBJJ/Gxf2vAQCwXT8ma781k6yRpNIBytZWZnkjny/WsrO/lC8XlT+TiIiItpG7fI4Wtd+Y9yelfwEh37QSlKaVZN3KNLfy4azy6+ROJCIiom3ltmXvuBT33kGqm1M1OkC17aTQJUrWncx1la71NBrHxr+nfRzW97nvjX9bjoiI6N/V/qt7wW0U1XKeGLnRbXEb4w4edxHVVgeo0QHaNHcnUqZDFFXWv53g/klomrssERHRk5rppTPTwXGP25allVi3xT12c0/djO6ObTv5A10qnPMMFZ2rAAAAAElFTkSuQmCC";
            // Display text only. The double space is part of the recorded name, and matching does
            // not depend on it.
            string userNameInputFriendlyName = "'INPUT  email'";
            string userNameInputReference = "R-tCXHHCf02Oi2KphFNhyQ/7rHELOvlQUOpOJYb1PWFnQ";
            string userNameInputContentHash = "T6u3Z55uoEOGHcqbVJnazg";
            // Display name of the NTypeInto step that types the email.
            string typeUserNameDisplayName = "Type Into 'Email'";
            // A bare identifier that VB resolves to this activity's Password argument. It is bound
            // to SecureText, not Text, so the typing step receives a SecureString.
            string passwordExpression = "Password";
            // Password input, anchored to its label through an Anchors list, in the same way as
            // the email input.
            UiPath.UIAutomationNext.TargetAnchorable passwordInputTarget = new UiPath.UIAutomationNext.TargetAnchorable();
            UiPath.UIAutomationNext.Target passwordLabelAnchor = new UiPath.UIAutomationNext.Target();
            // Unlike the email label, this label's strict selector uses its accessible name
            // instead of an index. The anchor still searches by fuzzy selector and image only.
            string passwordLabelSelector = "<webctrl aaname='Password:' tag='LABEL' />";
            // Adds a text check on "Password:" so the fuzzy step accepts only the label carrying
            // that text.
            string passwordLabelFuzzySelector = "<webctrl aaname='Password:' tag='LABEL' type='' check:text='Password:' />";
            string passwordLabelImage = "iVBORw0KGgoAAAANSUhEUgAAAEAAAAALEKMCPAA3AwuiFJVOTJTCX1ORyh8b7RQJQLXpDO5FAFSkfit3BHXLEMFIhOaLbxXTTpMHGG2OBpzmgLANIQLsORYUNCgP0DIKvdNyJLHxZ4mqYmjZf5TWBsDxmYzkz+rACOzMsEGuxqxhaZmkj+yNqDosQHhO3TyEQ3Etg6XwLQMFlbAtbtV54DoS0ja/KM3UInb8HF7NeIEsZL0a/DS4CKY+1n+tNGZ4acsKk9JxD7cyqhbBoErXHYvxacNv69u3Jz1Ram1BBmdWD29aT/YWVFGeQMP7OdLW9uxFOs/BETZYaY1S9V23wJTUAIomPRUq4MskHlIURvYUSHXxqLoWmSjVjnoZRFS7BvtLgf5c9tEbN1Bmbdjt7e1tuMjKZil8RjYSUAaWx3xASBycHdg/UjLxGBTP5jiQuCrGzH/TPw1To9YEKvaUUDl3PcND3frw5FkVH/+TNJrmwMbAnORionh1t0zPjL4sQD9Pfvb93CR4F+66dHeG+lRMmnNMwkO3shj1cp8J7lIKMHwbTE9HiTG1Z4lQ5S79eeV4fBqK2hpJAEA10pClJPd1QhdR128Jkts0RUWXQKmLZhShMsGD";
            string passwordLabelFriendlyName = "'Password:'";
            // File name of the screenshot stored with the password input target.
            string passwordInputScreenshot = "8024e842ac2c9ba6705bab4aeb875f19.png";
            // GUID of the password input target.
            string passwordTargetGuid = "d0a6cf89-296d-48ad-a3e3-5d27f0a26fb1";
            // Matches by input type alone. The fuzzy form on the next line adds the "Password:"
            // accessible name.
            string passwordInputSelector = "<webctrl tag='INPUT' type='password' />";
            string passwordInputFuzzySelector = "<webctrl tag='INPUT' type='password' aaname='Password:' />";
            // Base64 image text used when both selectors for the password input fail.
            string passwordInputImage = "iVBORw0KGgoAAAANSUhEUgAAAaAAVDOqMXTQYMTfaQ+IILPSJKZYQ2WJfx1c6XNPQGKtUO5NDBEoyho4KOFCRDMUrZwJiwLGTiJBTI6YGpfmbXMEJMGTCBEGKFvo7vhpdoTPJTrQ0h/dMJRTDwxwPDTEVEowuWq3EhpVFZc6vOvuZ6THtAw4SOGzJEGYQgnMbBzMrGe53ta8xUXcXpSrJkrAwZGpzdnv/rsJ8jm+uumU9HIah7/fo3eJ4JYl9Nm7lDt8jbtYMaHs7rkcsnS/012OeFirJH2h0+8ttFCagRqPm+VvyOPJCV3q8/d5ebWAzSqk4z7EbOTf9XJjTZ3XeASZNIMMiQDhZCJNVVDuWSqVAZZNENlMFrKBQTQVKfIAZTLNQCJFJWIBVCEJNVBSnSSWCORIISMwiGUPeHKMGGotZCWeUURWAijHEBvOvGlrgTQj32C0EL0IHPza16k7KcIPgE/3eQrneyseAHHPkJhVYPx6yhYklec/2JbEEnpkd8FhF0BVrnpIc/gH9MLIRIHzWeXVkltu7ZJVgid1ACyDRPCDEGCEQE5BXAY=";
            string passwordInputFriendlyName = "'INPUT  password'";
            string passwordInputReference = "R-oAMWRPz12Se6SlfOKbmK/HsywjThXfDfARisS1E86CO";
            string passwordInputContentHash = "-kDsoKYmpEuhjI2nfNStMA";
            // Display name of the NTypeInto step that types the password.
            string typePasswordDisplayName = "Type Into 'Password'";
            // Display names for the three enum literals on the NClick node: key modifiers here,
            // then click type and mouse button.
            string keyModifiersLiteralDisplayName = "Literal<NKeyModifiers>";
            string clickTypeLiteralDisplayName = "Literal<NClickType>";
            string mouseButtonLiteralDisplayName = "Literal<NMouseButton>";
            // Login button target. It has no Anchors list, so it is resolved by its own selectors
            // and image alone.
            UiPath.UIAutomationNext.TargetAnchorable loginButtonTarget = new UiPath.UIAutomationNext.TargetAnchorable();
            string loginButtonScreenshot = "d8b2cb927528243e74d9b8011b9ecd54.png";
            string loginButtonTargetGuid = "f3878cbe-30bd-4bdf-acae-b120a3930bbd";
            // Matches a submit button in the login-page scope. The fuzzy form adds a check on the
            // "Login" text.
            string loginButtonSelector = "<webctrl tag='BUTTON' type='submit' />";
            string loginButtonFuzzySelector = "<webctrl tag='BUTTON' type='submit' aaname='Login' check:text='Login' />";
            // Base64 image text used when both button selectors fail.
            string loginButtonImage = "iVBORw0KGgoAAAANSUhEUgAAADcAAAAhCAYAAAB9VDPAAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAGaSURBVFhH7Zg/S8NAGMb9RG1jRfwAfhQnwT/FWKmD6OzmpotLLaYiWkWdRUQFXVS6100QdOni8nrPNW+4hJMa2mDecA885HJ3b/r88qbLTVCB5eCkKga3c/FKM/Uj8pZbVFpoivLsRoe2gseQZKAIbrP9ROWlFnn+CVUbl1RdvxJl5C4tHqgGvYREBhzIK/6xtVCKvdVTKitAVgRXUV2T2LGYVX58oqwIDpPWAmF2cFLt4KTawQ3zV/+bgruedS2tt8+7OoNtLa1zBzdOZw6HeVbvox9bYz2/feorumZ2DvO8BuF3zPphzhRubu9ePw+Bed91912POTjGmON9STgIz8E9lOYLyRQOoc1uYQ+/fYihzfsknFmPMb+cvzhTuGS4QsEVunO2/xwCY4wrj1HL+3IJlxSH4OCQGRRmAQLKJdyoNoHG6X+DS3YbgLZ9ozgXncvKDk6qHZxI/3b6Ne239bmftUiIvXqHplaCkMiAw0mtPnGWCKg6Nrl2pvPP796ERAYc1Gg+kFc71K2VZuSu7d+GJAPF4Ioloh+QtqUfZsMweAAAAABJRU5ErkJggg==";
            string loginButtonFriendlyName = "'Login'";
            string loginButtonReference = "R-tCXHHCf02Oi2KphFNhyQ/5DoMuOAUXkaNDuQpuwz5gw";
            string loginButtonContentHash = "V44kf0eeXE2SHUxdiWfcRA";
            string clickLoginDisplayName = "Click - Login";
            // Logged at Trace level when the greeting appears after the click.
            string loggedInMessage = "\"Logged in successfully\"";
            string loginSucceededBranchDisplayName = "Target appears - Login successfully";
            // Logged at Info level, a higher level than every other message here, just before the
            // Throw. The failure is therefore recorded even when Trace output is filtered out.
            string loginFailedMessage = "\"Could not log in successfully\"";
            // VB text, so the lowercase "new" is accepted, because VB keywords are
            // case-insensitive. The message inside repeats loginFailedMessage; the two are
            // separate strings and must be edited together to stay alike.
            string loginFailedExceptionExpression = "new System.Exception(\"Could not log in successfully\")";
            string throwLoginFailedDisplayName = "Throw - SE: Could not log in successfully";
            string loginFailedBranchDisplayName = "Target does not appear - Could not login successfully";
            // Built the same way as alreadyLoggedInTarget, but attached to the final NCheckState
            // that runs after the click.
            UiPath.UIAutomationNext.TargetAnchorable loginSucceededTarget = new UiPath.UIAutomationNext.TargetAnchorable();
            // GUID of the success-check target. It differs from alreadyLoggedInTargetGuid even
            // though the rest of the target matches.
            string loginSucceededTargetGuid = "7bca78aa-2888-4aeb-b67a-f7ea0238ae86";
            string checkLoginSucceededDisplayName = "Check App State - Login successful";
            // Display name of the Sequence that becomes browserAction.Handler.
            string browserBodyDisplayName = "Do - Login";
            // Given to the card as its ScopeGuid.
            string scopeGuid = "8114e9f5-6fd0-4df9-a2a9-8f39c79bdb86";
            string useBrowserDisplayName = "Use Application/Browser - Login";
            // Logged only when the card finishes without faulting. A Throw in the failure branch
            // skips it.
            string endMessage = "\"End logging into ACME\"";
            string mainSequenceDisplayName = "Login";
            // The card's body takes one delegate argument. It is named, not bound, because nothing
            // inside reads session data.
            sessionDataArgument.Name = sessionDataArgumentName;
            // Attaching the delegate argument gives the body a declared parameter whose type
            // matches ActivityAction<object>.
            browserAction.Argument = sessionDataArgument;
            browserAction.DisplayName = browserActionDisplayName;
            // alreadyLoggedInTarget and loginSucceededTarget both find the dashboard greeting and
            // use the same selectors, image, reference and content hash. Edit them together, or
            // the logout check and the success check will disagree about what "logged in" means.
            alreadyLoggedInTarget.Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Visible;
            alreadyLoggedInTarget.IsResponsive = false;
            alreadyLoggedInTarget.InformativeScreenshot = greetingScreenshot;
            // Each target wraps the scope selector in its own new Literal node, although the two
            // greeting targets use the same string.
            alreadyLoggedInTarget.ScopeSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = dashboardScopeSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Holds the recorded dashboard address. The login-page targets hold loginPageUrl
            // instead.
            alreadyLoggedInTarget.BrowserURL = dashboardUrl;
            // Resolution is relative to the scope selector. A matching element in another window
            // or page does not count.
            alreadyLoggedInTarget.SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.RelativeFullSelector;
            // Automatic positioning. All five targets use the same setting.
            alreadyLoggedInTarget.PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Automatic;
            // Zero leaves the design-time scale unspecified. The recorded rectangle is then only a
            // positioning hint, not a size constraint.
            alreadyLoggedInTarget.DesignTimeScaleFactor = 0;
            // All five targets are set to version V4.
            alreadyLoggedInTarget.Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V4;
            alreadyLoggedInTarget.Guid = alreadyLoggedInTargetGuid;
            // Strict selector, the first of the three search steps. loginSucceededTarget sets the
            // same greetingSelector.
            alreadyLoggedInTarget.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = greetingSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Fuzzy selector, tried when the strict one fails. It carries the extra check:text
            // condition.
            alreadyLoggedInTarget.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = greetingFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Tried in order: strict selector, then fuzzy selector, then image. An element that
            // lacks the exact attributes can still be matched through the later steps.
            alreadyLoggedInTarget.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            // Every target and anchor here uses NativeSelector as its TargetType.
            alreadyLoggedInTarget.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            // Fuzzy matching accepts a score of 0.5 or higher, across up to 100 candidates. Image
            // matching at line 313 is stricter at 0.8.
            alreadyLoggedInTarget.FuzzyAccuracy = 0.5;
            alreadyLoggedInTarget.FuzzyMatches = 100;
            // Supplies the image for the Image search step, which is tried last.
            alreadyLoggedInTarget.ImageBase64 = greetingImage;
            // Rectangle is x, y, width, height in pixels: it starts at 533,196 and spans 850 × 33.
            // It serves only as a positioning hint for the recorded element.
            alreadyLoggedInTarget.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("533, 196, 850, 33")));
            alreadyLoggedInTarget.IsNativeTextCaseSensitive = false;
            // Any, because the greeting is a heading. The other targets name their kind: Label,
            // InputBox, InputBoxPassword or Button.
            alreadyLoggedInTarget.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Any;
            // 0.8 is the Accuracy value set on every target and anchor here, separate from the 0.5
            // FuzzyAccuracy.
            alreadyLoggedInTarget.Accuracy = 0.8;
            alreadyLoggedInTarget.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            // Display name only. It holds a recorded address, but matching goes through the
            // selectors, not this text.
            alreadyLoggedInTarget.FriendlyName = greetingFriendlyName;
            // Reference and ContentHash tie this target to a stored descriptor. It shares the pair
            // with loginSucceededTarget, so they resolve to the same recorded element.
            alreadyLoggedInTarget.Reference = greetingReference;
            alreadyLoggedInTarget.ContentHash = greetingContentHash;
            // The anchor still gets a strict selector, even though its SearchSteps leave out the
            // Selector step.
            userNameLabelAnchor.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = userNameLabelSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // This fuzzy selector, with its check on the "Email:" text, is the first step the
            // anchor tries.
            userNameLabelAnchor.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = userNameLabelFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Anchors leave out the strict Selector step. A label is found only by its fuzzy
            // selector or its image.
            userNameLabelAnchor.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            // Same TargetType as the targets themselves.
            userNameLabelAnchor.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            // Uses the same fuzzy threshold and candidate count as the targets.
            userNameLabelAnchor.FuzzyAccuracy = 0.5;
            userNameLabelAnchor.FuzzyMatches = 100;
            userNameLabelAnchor.ImageBase64 = userNameLabelImage;
            // The label box starts at y 231 and is 17 high, so it ends at y 248. The email input
            // starts at y 252, just below it, which places the label directly above the box it
            // anchors.
            userNameLabelAnchor.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("535, 231, 36, 17")));
            userNameLabelAnchor.IsNativeTextCaseSensitive = false;
            // Label, matching the element kind that the anchor points at.
            userNameLabelAnchor.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Label;
            userNameLabelAnchor.Accuracy = 0.8;
            userNameLabelAnchor.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            userNameLabelAnchor.FriendlyName = userNameLabelFriendlyName;
            // The email box is located next to its "Email:" label, so a second email-typed input
            // elsewhere on the page is less likely to be chosen.
            userNameInputTarget.Anchors = new System.Collections.Generic.List<UiPath.UIAutomationNext.Contracts.ITarget>()
            {
                userNameLabelAnchor
            };
            // The email input must be visible, like every target here.
            userNameInputTarget.Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Visible;
            userNameInputTarget.IsResponsive = false;
            userNameInputTarget.InformativeScreenshot = userNameInputScreenshot;
            // A new Literal for the login-page scope. The password and button targets each wrap
            // the same string in their own node.
            userNameInputTarget.ScopeSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = loginPageScopeSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Login-page address. The password and button targets share this value.
            userNameInputTarget.BrowserURL = loginPageUrl;
            // Relative selection, as on the greeting targets, so the match is made inside the
            // login-page scope.
            userNameInputTarget.SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.RelativeFullSelector;
            userNameInputTarget.PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Automatic;
            userNameInputTarget.DesignTimeScaleFactor = 0;
            userNameInputTarget.Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V4;
            userNameInputTarget.Guid = userNameTargetGuid;
            // The strict email-input selector, tried first.
            userNameInputTarget.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = userNameInputSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // The fuzzy email-input selector, which adds the accessible name.
            userNameInputTarget.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = userNameInputFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // All three search steps, unlike the anchor's two.
            userNameInputTarget.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            userNameInputTarget.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            userNameInputTarget.FuzzyAccuracy = 0.5;
            userNameInputTarget.FuzzyMatches = 100;
            userNameInputTarget.ImageBase64 = userNameInputImage;
            // 535, 252, 412, 29 gives a box 412 wide whose bottom edge is at 252 + 29 = 281. The
            // password label begins lower, at y 294.
            userNameInputTarget.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("535, 252, 412, 29")));
            userNameInputTarget.IsNativeTextCaseSensitive = false;
            // InputBox. The password field uses InputBoxPassword instead.
            userNameInputTarget.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.InputBox;
            userNameInputTarget.Accuracy = 0.8;
            userNameInputTarget.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            userNameInputTarget.FriendlyName = userNameInputFriendlyName;
            // Descriptor reference and content hash for the email input. Unlike the greeting pair,
            // they are used by no other target.
            userNameInputTarget.Reference = userNameInputReference;
            userNameInputTarget.ContentHash = userNameInputContentHash;
            // The password label anchor is configured the same way as the email label anchor.
            passwordLabelAnchor.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = passwordLabelSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            passwordLabelAnchor.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = passwordLabelFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Fuzzy selector and image only, as on the email label.
            passwordLabelAnchor.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            passwordLabelAnchor.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            passwordLabelAnchor.FuzzyAccuracy = 0.5;
            passwordLabelAnchor.FuzzyMatches = 100;
            passwordLabelAnchor.ImageBase64 = passwordLabelImage;
            // 294 + 17 = 311, which ends above the password input at y 315. The label sits
            // directly above its field, as the email label does.
            passwordLabelAnchor.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("535, 294, 60, 17")));
            passwordLabelAnchor.IsNativeTextCaseSensitive = false;
            passwordLabelAnchor.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Label;
            passwordLabelAnchor.Accuracy = 0.8;
            passwordLabelAnchor.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            // Display text for the password label anchor.
            passwordLabelAnchor.FriendlyName = passwordLabelFriendlyName;
            // The password box is anchored to its own label in the same way the email box is
            // anchored.
            passwordInputTarget.Anchors = new System.Collections.Generic.List<UiPath.UIAutomationNext.Contracts.ITarget>()
            {
                passwordLabelAnchor
            };
            // Visibility is required, like on the email input.
            passwordInputTarget.Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Visible;
            passwordInputTarget.IsResponsive = false;
            passwordInputTarget.InformativeScreenshot = passwordInputScreenshot;
            // A new Literal wrapping the same login-page scope string.
            passwordInputTarget.ScopeSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = loginPageScopeSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same recorded address as the email input and the button.
            passwordInputTarget.BrowserURL = loginPageUrl;
            passwordInputTarget.SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.RelativeFullSelector;
            passwordInputTarget.PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Automatic;
            passwordInputTarget.DesignTimeScaleFactor = 0;
            passwordInputTarget.Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V4;
            passwordInputTarget.Guid = passwordTargetGuid;
            // Strict password-input selector, tried first.
            passwordInputTarget.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = passwordInputSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Fuzzy password-input selector, which adds the accessible name.
            passwordInputTarget.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = passwordInputFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // All three search steps for the password input.
            passwordInputTarget.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            passwordInputTarget.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            passwordInputTarget.FuzzyAccuracy = 0.5;
            passwordInputTarget.FuzzyMatches = 100;
            passwordInputTarget.ImageBase64 = passwordInputImage;
            // 315 + 29 = 344 is the bottom of the password box. The login button starts lower, at
            // y 391.
            passwordInputTarget.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("535, 315, 412, 29")));
            passwordInputTarget.IsNativeTextCaseSensitive = false;
            // InputBoxPassword marks this target as a password field, while the typing step below
            // sends SecureText.
            passwordInputTarget.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.InputBoxPassword;
            passwordInputTarget.Accuracy = 0.8;
            passwordInputTarget.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            passwordInputTarget.FriendlyName = passwordInputFriendlyName;
            // Descriptor pair used only by the password input.
            passwordInputTarget.Reference = passwordInputReference;
            passwordInputTarget.ContentHash = passwordInputContentHash;
            // The login button needs no anchor. Its submit type and "Login" text are specific
            // enough on this page.
            loginButtonTarget.Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Visible;
            // Same IsResponsive setting as every other target.
            loginButtonTarget.IsResponsive = false;
            loginButtonTarget.InformativeScreenshot = loginButtonScreenshot;
            // A new Literal for the login-page scope, the third one built from
            // loginPageScopeSelector.
            loginButtonTarget.ScopeSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = loginPageScopeSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same recorded login-page address as the two input targets.
            loginButtonTarget.BrowserURL = loginPageUrl;
            loginButtonTarget.SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.RelativeFullSelector;
            loginButtonTarget.PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Automatic;
            loginButtonTarget.DesignTimeScaleFactor = 0;
            loginButtonTarget.Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V4;
            loginButtonTarget.Guid = loginButtonTargetGuid;
            // Strict selector, matching a submit button.
            loginButtonTarget.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = loginButtonSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Fuzzy selector, which adds the "Login" text check.
            loginButtonTarget.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = loginButtonFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // All three search steps, as on the other non-anchor targets.
            loginButtonTarget.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            loginButtonTarget.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            loginButtonTarget.FuzzyAccuracy = 0.5;
            loginButtonTarget.FuzzyMatches = 100;
            loginButtonTarget.ImageBase64 = loginButtonImage;
            // A 51 by 29 box at x 535, the same left edge as the labels and inputs above it.
            loginButtonTarget.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("535, 391, 51, 29")));
            loginButtonTarget.IsNativeTextCaseSensitive = false;
            // Button, the element kind for the submit control.
            loginButtonTarget.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Button;
            loginButtonTarget.Accuracy = 0.8;
            loginButtonTarget.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            loginButtonTarget.FriendlyName = loginButtonFriendlyName;
            // Descriptor pair used only by the login button.
            loginButtonTarget.Reference = loginButtonReference;
            loginButtonTarget.ContentHash = loginButtonContentHash;
            // A second check of the greeting, this time after the click, to confirm that the login
            // succeeded.
            loginSucceededTarget.Visibility = UiPath.UIAutomationNext.Enums.NElementVisibility.Visible;
            // The same settings as alreadyLoggedInTarget, repeated on a separate object.
            loginSucceededTarget.IsResponsive = false;
            loginSucceededTarget.InformativeScreenshot = greetingScreenshot;
            // A dashboard-scope Literal separate from the one on alreadyLoggedInTarget.
            loginSucceededTarget.ScopeSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = dashboardScopeSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same recorded dashboard address as the first greeting target.
            loginSucceededTarget.BrowserURL = dashboardUrl;
            loginSucceededTarget.SelectionStrategy = UiPath.UIAutomationNext.Enums.SelectorStrategy.RelativeFullSelector;
            loginSucceededTarget.PositioningType = UiPath.UIAutomationNext.Enums.NPositioningMatchType.Automatic;
            loginSucceededTarget.DesignTimeScaleFactor = 0;
            loginSucceededTarget.Version = UiPath.UIAutomationNext.Enums.NTargetVersion.V4;
            // The only property besides the target object itself in which the two greeting targets
            // differ.
            loginSucceededTarget.Guid = loginSucceededTargetGuid;
            // Same strict greeting selector as on alreadyLoggedInTarget.
            loginSucceededTarget.FullSelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = greetingSelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same fuzzy greeting selector, with its text check.
            loginSucceededTarget.FuzzySelectorArgument = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
            {
                Value = greetingFuzzySelector,
                Result = null,
                DisplayName = stringLiteralDisplayName
            })
            {
                EvaluationOrder = -1
            };
            // Same three search steps as on the first greeting target.
            loginSucceededTarget.SearchSteps = UiPath.UIAutomationNext.Enums.TargetSearchSteps.Selector | UiPath.UIAutomationNext.Enums.TargetSearchSteps.FuzzySelector 
                        | UiPath.UIAutomationNext.Enums.TargetSearchSteps.Image;
            loginSucceededTarget.TargetType = UiPath.UIAutomationNext.Enums.TargetType.NativeSelector;
            loginSucceededTarget.FuzzyAccuracy = 0.5;
            loginSucceededTarget.FuzzyMatches = 100;
            loginSucceededTarget.ImageBase64 = greetingImage;
            // The same 533, 196, 850, 33 rectangle as on alreadyLoggedInTarget.
            loginSucceededTarget.DesignTimeRectangle = ((System.Drawing.Rectangle)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Drawing.Rectangle)).ConvertFrom("533, 196, 850, 33")));
            loginSucceededTarget.IsNativeTextCaseSensitive = false;
            loginSucceededTarget.ElementType = UiPath.UIAutomationNext.Enums.UIElementType.Any;
            loginSucceededTarget.Accuracy = 0.8;
            loginSucceededTarget.CvType = UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType.Any;
            loginSucceededTarget.FriendlyName = greetingFriendlyName;
            // The same reference and content hash as on alreadyLoggedInTarget, so both checks
            // resolve to one stored descriptor.
            loginSucceededTarget.Reference = greetingReference;
            loginSucceededTarget.ContentHash = greetingContentHash;
            // Steps inside the card, in order: log out if already signed in, type the email, type
            // the password, click Login, verify the greeting. Typing into a page that still shows
            // the dashboard would fail, which is why the logout must come first.
            browserAction.Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Activities = 
                {
                    (UiPath.UIAutomationNext.Activities.NCheckState)this.Init(new UiPath.UIAutomationNext.Activities.NCheckState()
                    {
                        DelayAfter = null, 
                        ContinueOnError = null, 
                        Exists = null, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        Mode = UiPath.UIAutomationNext.Enums.NCheckStateMode.WaitAppear, 
                        CheckVisibility = false, 
                        IfExists = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            Activities = 
                            {
                                (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile()
                                {
                                    WorkflowFileName = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
                                    {
                                        Value = logoutWorkflowFileName,
                                        Result = null,
                                        DisplayName = stringLiteralDisplayName
                                    })
                                    {
                                        // This file name is a Literal, so unlike the log messages
                                        // it has no quotes. The node's AssemblyName resolves it
                                        // against the same library as the browser-check workflow.
                                        EvaluationOrder = -1
                                    }, 
                                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                                    UnSafe = false, 
                                    AssemblyName = libraryAssemblyName, 
                                    ContinueOnError = null, 
                                    Timeout = null, 
                                    Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>()
                                    {
                                        {
                                            browserArgumentName,
                                            new System.Activities.InOutArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>()
                                            {
                                                ExpressionText = browserArgumentName,
                                                Result = null,
                                                DisplayName = browserReferenceDisplayName,
                                            })
                                            {
                                                // Passed by reference, so the logout workflow reads,
                                                // and may write, the same Browser variable that the
                                                // card uses for InUiElement and OutUiElement.
                                                EvaluationOrder = -1
                                            }
                                        },
                                        {
                                            timeoutDesiredArgumentName,
                                            new System.Activities.InArgument<int>(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>(timeoutDesiredArgumentName))
                                        }, 
                                    }, 
                                    LogEntry = null, 
                                    LogExit = null, 
                                    ArgumentsVariable = null, 
                                    Level = null, 
                                    DisplayName = invokeLogoutDisplayName
                                }, "InvokeWorkflowFile_2"), 
                            },
                            DisplayName = alreadyLoggedInBranchDisplayName
                        }, "Sequence_6"), 
                        IfNotExists = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            Activities = 
                            {
                                (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage()
                                {
                                    Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(notLoggedInMessage)), 
                                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                                    {
                                        Value = UiPath.Core.Activities.LogLevel.Trace,
                                        Result = null,
                                        DisplayName = logLevelLiteralDisplayName,
                                    })
                                    {
                                        // Trace level, and execution goes on to the typing steps.
                                        // In WaitAppear mode the check waits for the greeting up
                                        // to the timeout before taking this branch, so with the
                                        // default of 5 the first check can cost 5.0 seconds before
                                        // typing starts.
                                        EvaluationOrder = -1
                                    }, 
                                    DisplayName = logMessageDisplayName
                                }, "LogMessage_6"), 
                            },
                            DisplayName = notLoggedInBranchDisplayName
                        }, "Sequence_7"), 
                        EnableIfExists = true, 
                        EnableIfNotExists = true, 
                        DelayBefore = null, 
                        Target = alreadyLoggedInTarget, 
                        InUiElement = null, 
                        OutUiElement = null, 
                        ScopeIdentifier = null, 
                        InScope = null, 
                        Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V2, 
                        Result = null, 
                        DisplayName = checkAlreadyLoggedInDisplayName
                    }, "NCheckState_2"),
                    (UiPath.UIAutomationNext.Activities.NTypeInto)this.Init(new UiPath.UIAutomationNext.Activities.NTypeInto()
                    {
                        Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(userNameExpression)), 
                        SecureText = null, 
                        DelayBetweenKeys = null, 
                        ActivateBefore = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>()
                        {
                            Value = true,
                            Result = null,
                            DisplayName = booleanLiteralDisplayName,
                        })
                        {
                            // ActivateBefore is true on both typing steps and on the click.
                            EvaluationOrder = -1
                        }, 
                        ClickBeforeMode = null, 
                        EmptyFieldMode = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NEmptyFieldMode>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NEmptyFieldMode>()
                        {
                            Value = UiPath.UIAutomationNext.Enums.NEmptyFieldMode.SingleLine,
                            Result = null,
                            DisplayName = emptyFieldModeLiteralDisplayName,
                        })
                        {
                            // Both NTypeInto nodes use the same SingleLine empty-field mode.
                            // InteractionMode SameAsCard further down ties each step to the card's
                            // Simulate mode, so changing the card's mode changes the behaviour of
                            // all three input steps at once.
                            EvaluationOrder = -1
                        }, 
                        DeselectAfter = null, 
                        IsPassword = false, 
                        VerifyOptions = null, 
                        AlterIfDisabled = null, 
                        InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard, 
                        Target = userNameInputTarget, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        DelayAfter = null, 
                        DelayBefore = null, 
                        ContinueOnError = null, 
                        InUiElement = null, 
                        OutUiElement = null, 
                        ScopeIdentifier = null, 
                        InScope = null, 
                        Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V2, 
                        DisplayName = typeUserNameDisplayName
                    }, "NTypeInto_1"),
                    (UiPath.UIAutomationNext.Activities.NTypeInto)this.Init(new UiPath.UIAutomationNext.Activities.NTypeInto()
                    {
                        Text = null, 
                        SecureText = new System.Activities.InArgument<System.Security.SecureString>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Security.SecureString>(passwordExpression)), 
                        DelayBetweenKeys = null, 
                        ActivateBefore = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>()
                        {
                            Value = true,
                            Result = null,
                            DisplayName = booleanLiteralDisplayName,
                        })
                        {
                            // The password step leaves Text null and binds SecureText instead, the
                            // reverse of the email step.
                            EvaluationOrder = -1
                        }, 
                        ClickBeforeMode = null, 
                        EmptyFieldMode = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NEmptyFieldMode>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NEmptyFieldMode>()
                        {
                            Value = UiPath.UIAutomationNext.Enums.NEmptyFieldMode.SingleLine,
                            Result = null,
                            DisplayName = emptyFieldModeLiteralDisplayName,
                        })
                        {
                            // Same empty-field mode as on the email step.
                            EvaluationOrder = -1
                        }, 
                        DeselectAfter = null, 
                        IsPassword = false, 
                        VerifyOptions = null, 
                        AlterIfDisabled = null, 
                        InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard, 
                        Target = passwordInputTarget, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        DelayAfter = null, 
                        DelayBefore = null, 
                        ContinueOnError = null, 
                        InUiElement = null, 
                        OutUiElement = null, 
                        ScopeIdentifier = null, 
                        InScope = null, 
                        Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V2, 
                        DisplayName = typePasswordDisplayName
                    }, "NTypeInto_2"),
                    (UiPath.UIAutomationNext.Activities.NClick)this.Init(new UiPath.UIAutomationNext.Activities.NClick()
                    {
                        KeyModifiers = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NKeyModifiers>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NKeyModifiers>()
                        {
                            Value = UiPath.UIAutomationNext.Enums.NKeyModifiers.None,
                            Result = null,
                            DisplayName = keyModifiersLiteralDisplayName,
                        })
                        {
                            // No modifier keys. Together with a single click and the left button
                            // below, this is a plain left click on the submit button.
                            EvaluationOrder = -1
                        }, 
                        ClickType = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NClickType>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NClickType>()
                        {
                            Value = UiPath.UIAutomationNext.Enums.NClickType.Single,
                            Result = null,
                            DisplayName = clickTypeLiteralDisplayName,
                        })
                        {
                            // Single click.
                            EvaluationOrder = -1
                        }, 
                        MouseButton = new System.Activities.InArgument<UiPath.UIAutomationNext.Enums.NMouseButton>(new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NMouseButton>()
                        {
                            Value = UiPath.UIAutomationNext.Enums.NMouseButton.Left,
                            Result = null,
                            DisplayName = mouseButtonLiteralDisplayName,
                        })
                        {
                            // Left mouse button.
                            EvaluationOrder = -1
                        }, 
                        CursorMotionType = null, 
                        VerifyOptions = null, 
                        AlterIfDisabled = null, 
                        ActivateBefore = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>()
                        {
                            Value = true,
                            Result = null,
                            DisplayName = booleanLiteralDisplayName,
                        })
                        {
                            // Activates the window before clicking, like both typing steps.
                            EvaluationOrder = -1
                        }, 
                        InteractionMode = UiPath.UIAutomationNext.Enums.NChildInteractionMode.SameAsCard, 
                        Target = loginButtonTarget, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        DelayAfter = null, 
                        DelayBefore = null, 
                        ContinueOnError = null, 
                        InUiElement = null, 
                        OutUiElement = null, 
                        ScopeIdentifier = null, 
                        InScope = null, 
                        Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V2, 
                        DisplayName = clickLoginDisplayName
                    }, "NClick_1"),
                    (UiPath.UIAutomationNext.Activities.NCheckState)this.Init(new UiPath.UIAutomationNext.Activities.NCheckState()
                    {
                        DelayAfter = null, 
                        ContinueOnError = null, 
                        Exists = null, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        Mode = UiPath.UIAutomationNext.Enums.NCheckStateMode.WaitAppear, 
                        CheckVisibility = false, 
                        IfExists = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            Activities = 
                            {
                                (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage()
                                {
                                    Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(loggedInMessage)), 
                                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                                    {
                                        Value = UiPath.Core.Activities.LogLevel.Trace,
                                        Result = null,
                                        DisplayName = logLevelLiteralDisplayName,
                                    })
                                    {
                                        // Success path. The body ends after this log and control
                                        // returns to the card.
                                        EvaluationOrder = -1
                                    }, 
                                    DisplayName = logMessageDisplayName
                                }, "LogMessage_1"), 
                            },
                            DisplayName = loginSucceededBranchDisplayName
                        }, "Sequence_4"), 
                        IfNotExists = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
                        {
                            Activities = 
                            {
                                (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage()
                                {
                                    Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(loginFailedMessage)), 
                                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                                    {
                                        Value = UiPath.Core.Activities.LogLevel.Info,
                                        Result = null,
                                        DisplayName = logLevelLiteralDisplayName,
                                    })
                                    {
                                        // Info level, then the Throw that follows. Logging first
                                        // records the failure before the exception leaves the
                                        // card. The exception then ends the outer Sequence, so the
                                        // end log is not written.
                                        EvaluationOrder = -1
                                    }, 
                                    DisplayName = logMessageDisplayName
                                }, "LogMessage_2"), 
                                (System.Activities.Statements.Throw)this.Init(new System.Activities.Statements.Throw()
                                {
                                    Exception = new System.Activities.InArgument<System.Exception>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>(loginFailedExceptionExpression)), 
                                    DisplayName = throwLoginFailedDisplayName
                                }, "Throw_1"), 
                            },
                            DisplayName = loginFailedBranchDisplayName
                        }, "Sequence_5"), 
                        EnableIfExists = true, 
                        EnableIfNotExists = true, 
                        DelayBefore = null, 
                        Target = loginSucceededTarget, 
                        InUiElement = null, 
                        OutUiElement = null, 
                        ScopeIdentifier = null, 
                        InScope = null, 
                        Version = UiPath.UIAutomationNext.Enums.NActivityVersion.V2, 
                        Result = null, 
                        DisplayName = checkLoginSucceededDisplayName
                    }, "NCheckState_1"), 
                },
                DisplayName = browserBodyDisplayName
            }, "Sequence_3");
            // Outer order matters. The browser check must come before the card, because the card
            // attaches through the Browser element that the check sets up.
            return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence()
            {
                Activities = 
                {
                    (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage()
                    {
                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(startMessage)), 
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                        {
                            Value = UiPath.Core.Activities.LogLevel.Trace,
                            Result = null,
                            DisplayName = logLevelLiteralDisplayName,
                        })
                        {
                            // First step of the outer Sequence. It runs before any UI work or
                            // workflow invocation.
                            EvaluationOrder = -1
                        }, 
                        DisplayName = logMessageDisplayName
                    }, "LogMessage_3"), 
                    (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile()
                    {
                        WorkflowFileName = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>()
                        {
                            Value = checkBrowserWorkflowFileName,
                            Result = null,
                            DisplayName = stringLiteralDisplayName
                        })
                        {
                            // Literal path of the browser-check workflow, with no quotes. It is
                            // resolved against libraryAssemblyName like the logout workflow.
                            EvaluationOrder = -1
                        }, 
                        TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                        UnSafe = false, 
                        AssemblyName = libraryAssemblyName, 
                        ContinueOnError = null, 
                        Timeout = null, 
                        Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>()
                        {
                            {
                                browserArgumentName,
                                new System.Activities.InOutArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>()
                                {
                                    ExpressionText = browserArgumentName,
                                    Result = null,
                                    DisplayName = browserReferenceDisplayName,
                                })
                                {
                                    // Browser is passed by reference, so whatever element the
                                    // browser-check workflow leaves in it is the element the card
                                    // reads next through InUiElement.
                                    EvaluationOrder = -1
                                }
                            },
                            {
                                shouldMaximizeArgumentName,
                                new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>()
                                {
                                    Value = true,
                                    Result = null,
                                    DisplayName = booleanLiteralDisplayName,
                                })
                                {
                                    // Always true here. The card below sets WindowResize to None,
                                    // so any maximizing is left to the invoked workflow.
                                    EvaluationOrder = -1
                                }
                            },
                            {
                                urlArgumentName,
                                new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(urlArgumentName))
                            }, 
                        }, 
                        LogEntry = null, 
                        LogExit = null, 
                        ArgumentsVariable = null, 
                        Level = null, 
                        DisplayName = invokeCheckBrowserDisplayName
                    }, "InvokeWorkflowFile_1"), 
                    (UiPath.UIAutomationNext.Activities.NApplicationCard)this.Init(new UiPath.UIAutomationNext.Activities.NApplicationCard()
                    {
                        OCREngine = null, 
                        Body = browserAction, 
                        TargetApp = null, 
                        ContinueOnError = null, 
                        Timeout = new System.Activities.InArgument<double>(new Microsoft.VisualBasic.Activities.VisualBasicValue<double>(timeoutExpression)), 
                        InUiElement = new System.Activities.InArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.UiElement>(browserArgumentName)), 
                        OutUiElement = new System.Activities.OutArgument<UiPath.Core.UiElement>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.UiElement>()
                        {
                            ExpressionText = browserArgumentName,
                            Result = null,
                            DisplayName = browserReferenceDisplayName,
                        })
                        {
                            // OutUiElement needs a VisualBasicReference because it assigns to
                            // Browser. InUiElement reads the same name through a VisualBasicValue.
                            // The card runs in Simulate interaction mode and SingleWindow attach
                            // mode, and its child steps inherit the interaction mode.
                            EvaluationOrder = -1
                        }, 
                        InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate, 
                        AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.SingleWindow, 
                        OpenMode = null, 
                        CloseMode = null, 
                        WindowResize = UiPath.UIAutomationNext.Enums.NWindowResize.None, 
                        UserDataFolderMode = null, 
                        UserDataFolderPath = null, 
                        IsIncognito = null, 
                        WebDriverMode = null, 
                        Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V1, 
                        ScopeGuid = scopeGuid, 
                        ConnectionId = null, 
                        ConnectionName = null, 
                        IsAuthenticationRequired = false, 
                        DisplayName = useBrowserDisplayName
                    }, "NApplicationCard_2"), 
                    (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage()
                    {
                        Message = new System.Activities.InArgument<object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>(endMessage)), 
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                        {
                            Value = UiPath.Core.Activities.LogLevel.Trace,
                            Result = null,
                            DisplayName = logLevelLiteralDisplayName,
                        })
                        {
                            // Last step. It runs only when the card completes without the
                            // login-failure Throw.
                            EvaluationOrder = -1
                        }, 
                        DisplayName = logMessageDisplayName
                    }, "LogMessage_4"), 
                },
                DisplayName = mainSequenceDisplayName
            }, "Sequence_2");
        }

        /// <summary>
        /// Node-to-IdRef map for nodes created in the constructor. It is the seed that
        /// GetImplementation copies.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Dictionary.Add throws on a node registered twice, so each node may be passed only once.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // The keys are the node objects themselves. A second Add of the same object throws,
            // while a duplicate IdRef string under a different node is accepted, because
            // Dictionary does not check that its values are unique.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the same object so the call can wrap a node inline. The caller casts it back
            // to the type it passed in.
            return node;
        }

        /// <summary>
        /// Node-to-IdRef map for the body. It is rebuilt from the constructor map every time
        /// GetImplementation runs.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Records the node under its IdRef and returns it unchanged, so it can wrap an expression
        /// inline. A node added twice makes Add throw an ArgumentException.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Requires IdRefDictionary to be assigned, which GetImplementation does as its first
            // statement. Each call site supplies a different literal IdRef, such as "Sequence_3"
            // or "NClick_1", but this method does not check that the strings are unique.
            this.IdRefDictionary.Add(node, idRef);
            // Returns the node unchanged as object. Each caller casts it back to the exact type it
            // created, for example (Sequence)this.Init(new Sequence ...), so the cast always
            // matches.
            return node;
        }
    }
}
