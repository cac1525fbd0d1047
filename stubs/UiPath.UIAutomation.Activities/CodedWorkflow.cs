// Stand-in for coded workflows: a CodeActivity that runs its [Workflow] method and offers the activities as calls.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext;
using UiPath.UIAutomationNext.Enums;

namespace UiPath.CodedWorkflows
{
    /// <summary>Marks the entry method of a coded workflow.</summary>
    [AttributeUsage(AttributeTargets.Method)]
    public sealed class WorkflowAttribute : Attribute
    {
    }

    public abstract class CodedWorkflow : CodeActivity
    {
        private CodeActivityContext context;
        private BrowserWindow window;

        /// <summary>
        /// Runs the [Workflow] method: parameters bound by name from the inputs (missing ones take their default),
        /// ref and out parameters written to the outputs by name.
        /// </summary>
        protected override void Execute(CodeActivityContext context)
        {
            var method = GetType().GetMethods(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic)
                .FirstOrDefault(m => m.IsDefined(typeof(WorkflowAttribute), true))
                ?? throw new InvalidOperationException($"{GetType().FullName} has no method marked [Workflow].");
            var parameters = method.GetParameters();
            var values = new object[parameters.Length];
            for (var i = 0; i < parameters.Length; i++)
            {
                var p = parameters[i];
                var type = p.ParameterType.IsByRef ? p.ParameterType.GetElementType() : p.ParameterType;
                object value = null;
                if (!p.IsOut) context.Inputs.TryGetValue(p.Name, out value);
                values[i] = Coerce(value, type);
            }
            var (outerContext, outerWindow) = (this.context, window);
            this.context = context;
            window = null;
            try
            {
                method.Invoke(this, values);
            }
            catch (TargetInvocationException e) when (e.InnerException != null)
            {
                ExceptionDispatchInfo.Capture(e.InnerException).Throw();
            }
            finally
            {
                (this.context, window) = (outerContext, outerWindow);
            }
            for (var i = 0; i < parameters.Length; i++)
                if (parameters[i].ParameterType.IsByRef)
                    context.Outputs[parameters[i].Name] = values[i];
        }

        private static object Coerce(object value, Type type)
        {
            if (value == null) return type.IsValueType ? Activator.CreateInstance(type) : null;
            if (type.IsInstanceOfType(value)) return value;
            var target = Nullable.GetUnderlyingType(type) ?? type;
            if (target.IsEnum) return value is string s ? Enum.Parse(target, s, true) : Enum.ToObject(target, value);
            return Convert.ChangeType(value, target, CultureInfo.InvariantCulture);
        }

        private CodeActivityContext Context =>
            context ?? throw new InvalidOperationException($"{GetType().Name}: the workflow calls work only while the workflow runs.");

        private BrowserWindow Window(string displayName) =>
            window ?? Context.Properties.Find(Ui.WindowProperty) as BrowserWindow
            ?? throw new InvalidOperationException($"{displayName}: no browser window: call it inside UseApplicationBrowser.");

        /// <summary>Log Message.</summary>
        protected void Log(string message, LogLevel level = LogLevel.Info) =>
            Context.ScheduleActivity(new LogMessage
            {
                Message = new InArgument<object>((object)message),
                Level = new InArgument<LogLevel>(level),
                DisplayName = "Log Message",
            });

        /// <summary>Invoke Workflow File: runs the workflow at the path of this workflow's project; returns the arguments with its outputs.</summary>
        protected IDictionary<string, object> RunWorkflow(string workflowFilePath, IDictionary<string, object> inputArguments = null)
        {
            var arguments = inputArguments as Dictionary<string, object>
                ?? new Dictionary<string, object>(inputArguments ?? new Dictionary<string, object>());
            Context.ScheduleActivity(new InvokeWorkflowFile
            {
                WorkflowFileName = new InArgument<string>(workflowFilePath),
                AssemblyName = GetType().Assembly.GetName().Name,
                ArgumentsVariable = new InArgument<Dictionary<string, object>>(arguments),
                DisplayName = "Invoke " + workflowFilePath,
            });
            return arguments;
        }

        /// <summary>Use Application/Browser: the body's calls work in the given window (or fail if there is none).</summary>
        protected void UseApplicationBrowser(UiElement inUiElement, out UiElement outUiElement, double timeout = 30,
            NInteractionMode interactionMode = default, NAppAttachMode attachMode = default, NWindowResize windowResize = default,
            bool isAuthenticationRequired = false, string scopeGuid = null, string displayName = "Use Application/Browser", Action body = null)
        {
            // timeout, interactionMode, attachMode, isAuthenticationRequired and scopeGuid are
            // never read, so unlike UiPath's Use Application/Browser the call does not wait up to
            // the timeout for its window.
            var card = Ui.OpenWindow(inUiElement, null, displayName);
            if (windowResize == NWindowResize.Maximize) card.Maximized = true;
            outUiElement = card;
            var outer = window;
            window = card;
            try
            {
                body?.Invoke();
            }
            finally
            {
                window = outer;
            }
        }

        /// <summary>Click.</summary>
        protected void Click(TargetAnchorable target, NKeyModifiers keyModifiers = NKeyModifiers.None, NClickType clickType = NClickType.Single,
            NMouseButton mouseButton = NMouseButton.Left, bool activateBefore = true, NChildInteractionMode interactionMode = default,
            double timeout = 30, string displayName = "Click") =>
            Ui.Click(Context, Window(displayName), target, displayName, timeout, false);

        /// <summary>Check App State: whether the target is there.</summary>
        protected void Check(out bool exists, TargetAnchorable target, NCheckStateMode mode = default, bool checkVisibility = false,
            double timeout = 30, string displayName = "Check App State") =>
            exists = Ui.Check(Context, Window(displayName), target);
    }
}
