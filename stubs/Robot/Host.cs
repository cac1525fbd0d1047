// Stand-in for the robot host: runs workflows of UiPath.VelriRen by file path, in order, in one
// process. Usage: Robot "Login Acme.xaml" Username=… Password=… -- "Invoices\Download all invoices.xaml"
// Each workflow gets the arguments given after its path (text turned into the argument's type)
// plus the outputs of the ones before it by name; the log and then its outputs go to the output.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Security;
using UiPath.CodedWorkflows;

namespace Robot
{
    public static class Host
    {
        public static int Main(string[] args)
        {
            try
            {
                Run(args, Console.Out);
                return 0;
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(e.Message);
                return 1;
            }
        }

        /// <summary>Runs each "path Name=value …" group of args; returns every output by name.</summary>
        public static IDictionary<string, object> Run(IEnumerable<string> args, TextWriter output, IDictionary<string, object> values = null)
        {
            values = new Dictionary<string, object>(values ?? new Dictionary<string, object>());
            var group = new List<string>();
            foreach (var arg in args.Append("--"))
            {
                if (arg != "--")
                {
                    group.Add(arg);
                    continue;
                }
                if (group.Count > 0)
                {
                    foreach (var result in RunWorkflow(group[0], group.Skip(1), values, output))
                    {
                        values[result.Key] = result.Value;
                    }
                }
                group.Clear();
            }
            return values;
        }

        private static IDictionary<string, object> RunWorkflow(string path, IEnumerable<string> arguments, IDictionary<string, object> values, TextWriter output)
        {
            var workflow = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity(path)
                ?? throw new ArgumentException($"Unknown workflow path: {path}");
            var inputs = new Dictionary<string, object>(values);
            foreach (var argument in arguments)
            {
                var name = argument.Split('=')[0];
                inputs[name] = ToType(argument.Substring(name.Length + 1), ArgumentType(workflow, name));
            }
            output.WriteLine($"== {path}");
            var invoker = new WorkflowInvoker(workflow);
            invoker.Extensions.Add(output);
            var outputs = invoker.Invoke(inputs);
            foreach (var result in outputs)
            {
                if (result.Value is DataTable table)
                {
                    output.WriteLine($"{result.Key}:");
                    output.WriteLine(string.Join(",", table.Columns.Cast<DataColumn>().Select(c => Csv(c.ColumnName))));
                    foreach (DataRow row in table.Rows)
                    {
                        output.WriteLine(string.Join(",", row.ItemArray.Select(v => Csv(Convert.ToString(v, CultureInfo.InvariantCulture)))));
                    }
                }
                else
                {
                    output.WriteLine($"{result.Key} = {result.Value}");
                }
            }
            return outputs;
        }

        /// <summary>The type of a workflow's argument property, or of its [Workflow] method's parameter.</summary>
        private static Type ArgumentType(Activity workflow, string name)
        {
            var property = workflow.GetType().GetProperty(name);
            if (property != null && typeof(Argument).IsAssignableFrom(property.PropertyType))
            {
                return property.PropertyType.GetGenericArguments()[0];
            }
            var parameter = workflow.GetType().GetMethods()
                .Where(m => m.IsDefined(typeof(WorkflowAttribute), true))
                .SelectMany(m => m.GetParameters())
                .FirstOrDefault(p => p.Name == name);
            var type = parameter?.ParameterType ?? typeof(string);
            return type.IsByRef ? type.GetElementType() : type;
        }

        private static object ToType(string text, Type type) =>
            type == typeof(SecureString) ? new NetworkCredential("", text).SecurePassword
            : type == typeof(string) || type == typeof(object) ? text
            : Convert.ChangeType(text, type, CultureInfo.InvariantCulture);

        private static string Csv(string text) =>
            text.IndexOfAny(new[] { ',', '"', '\n' }) < 0 ? text : "\"" + text.Replace("\"", "\"\"") + "\"";
    }
}
