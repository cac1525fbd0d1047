// Stand-in for the system activities the workflows use: logging to the host's log, invoking a
// workflow of this library by file path, maximizing the card's window and ending local processes.
using System;
using System.Activities;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace UiPath.Core.Activities
{
    public enum LogLevel
    {
        Fatal,
        Error,
        Warn,
        Info,
        Trace,
    }

    public enum InvokeWorkflowTargetSession
    {
        Current,
        Main,
        Default,
    }

    /// <summary>Writes "[Level] message" to the log the host hands in as a TextWriter extension.</summary>
    public sealed class LogMessage : CodeActivity
    {
        public InArgument<object> Message { get; set; }

        public InArgument<LogLevel> Level { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            // When the host gives no TextWriter extension, the line goes to standard output;
            // UiPath's Log Message writes to the robot's execution log instead.
            var log = context.GetExtension<TextWriter>() ?? Console.Out;
            log.WriteLine($"[{context.GetValue(Level)}] {context.GetValue(Message)}");
        }
    }

    /// <summary>
    /// Runs the workflow that MapFilePathToActivity of the assembly AssemblyName maps
    /// WorkflowFileName to, binding Arguments (and ArgumentsVariable's entries) by name and writing
    /// its out and in/out values back.
    /// </summary>
    public sealed class InvokeWorkflowFile : CodeActivity
    {
        public InArgument<string> WorkflowFileName { get; set; }

        public InvokeWorkflowTargetSession TargetSession { get; set; }

        public bool UnSafe { get; set; }

        public string AssemblyName { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        public InArgument<TimeSpan> Timeout { get; set; }

        public Dictionary<string, Argument> Arguments { get; set; } = new Dictionary<string, Argument>();

        public InArgument<Dictionary<string, object>> ArgumentsVariable { get; set; }

        public InArgument<string> LogEntry { get; set; }

        public InArgument<string> LogExit { get; set; }

        public InArgument<LogLevel> Level { get; set; }

        /// <summary>
        /// ContinueOnError, Timeout, TargetSession, UnSafe, LogEntry, LogExit and Level are never
        /// read here, so an error in the invoked workflow always propagates, while in UiPath a true
        /// ContinueOnError lets execution go on after it.
        /// </summary>
        protected override void Execute(CodeActivityContext context)
        {
            var path = context.GetValue(WorkflowFileName);
            var workflow = Find(AssemblyName, path)
                ?? throw new InvalidOperationException($"No workflow '{path}' in {AssemblyName}.");
            var variable = context.GetValue(ArgumentsVariable);
            var inputs = new Dictionary<string, object>(variable ?? new Dictionary<string, object>());
            var arguments = Arguments ?? new Dictionary<string, Argument>();
            foreach (var argument in arguments.Where(a => a.Value.Direction != ArgumentDirection.Out))
            {
                inputs[argument.Key] = context.GetValue(argument.Value);
            }
            var outputs = context.InvokeWorkflow(workflow, inputs);
            foreach (var output in outputs)
            {
                if (arguments.TryGetValue(output.Key, out var argument) && argument.Direction != ArgumentDirection.In)
                {
                    context.SetValue(argument, output.Value);
                }
                if (variable != null)
                {
                    variable[output.Key] = output.Value;
                }
            }
        }

        private static Activity Find(string assemblyName, string path)
        {
            var map = System.Reflection.Assembly.Load(new AssemblyName(assemblyName)).GetTypes()
                .Select(t => t.GetMethod("MapFilePathToActivity", BindingFlags.Public | BindingFlags.Static, new[] { typeof(string) }))
                .First(m => m != null);
            return (Activity)map.Invoke(null, new object[] { path });
        }
    }

    /// <summary>Maximizes Window, or else the window of the enclosing Use Application/Browser card.</summary>
    public sealed class MaximizeWindow : CodeActivity
    {
        public InArgument<UiElement> Window { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            // ContinueOnError is never read, so a missing window always throws, whereas in UiPath
            // a true ContinueOnError lets execution go on.
            var window = context.GetValue(Window) ?? (UiElement)context.Properties.Find(typeof(UiElement).FullName)
                ?? throw new InvalidOperationException($"{DisplayName}: no window to maximize.");
            window.Maximized = true;
        }
    }

    /// <summary>Ends the local processes named ProcessName.</summary>
    public sealed class KillProcess : CodeActivity
    {
        public InArgument<string> ProcessName { get; set; }

        public InArgument<System.Diagnostics.Process> Process { get; set; }

        public InArgument<string> AppliesTo { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            // Only ProcessName is used: Process, AppliesTo and ContinueOnError are ignored, while
            // UiPath's Kill Process can also end the process object given in Process.
            foreach (var process in System.Diagnostics.Process.GetProcessesByName(context.GetValue(ProcessName)))
            {
                process.Kill();
            }
        }
    }
}
