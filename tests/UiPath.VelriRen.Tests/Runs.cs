using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using AcmeSite;
using UiPath.UIAutomationNext;
using Xunit;

// The site data setting and the current directory are process-wide: the tests run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace UiPath.VelriRen.Tests
{
    /// <summary>Runs workflows the way the host does, and reads what a run leaves behind.</summary>
    internal sealed class Run
    {
        internal static readonly string[] Login = { "Login Acme.xaml", "Username=ana@example.com", "Password=s3cret", "TimeoutDesired=2", "--" };

        private readonly StringWriter log = new StringWriter();

        private Run(string data)
        {
            var file = data == null ? null : Path.Combine(AppContext.BaseDirectory, data);
            Environment.SetEnvironmentVariable("ACME_DATA", file);
        }

        internal IDictionary<string, object> Values { get; private set; }

        internal Exception Error { get; private set; }

        internal string Log => log.ToString();

        internal BrowserWindow Browser => (BrowserWindow)Values["Browser"];

        internal string Heading => Browser.Page.Elements.First(e => e.Tag == "H1").Text;

        /// <summary>A run on the tests' site data (or the site's default data when data is null).</summary>
        internal static Run Of(string[] args, string data = "acme-test-data.json", IDictionary<string, object> values = null)
        {
            var run = new Run(data);
            try
            {
                run.Values = Robot.Host.Run(args, run.log, values);
            }
            catch (Exception e)
            {
                run.Error = e;
            }
            return run;
        }

        internal static Run Of(params string[] args) => Of(args, "acme-test-data.json");

        internal static Run After(Run earlier, params string[] args) => Of(args, "acme-test-data.json", earlier.Values);

        /// <summary>The log lines in order, without their level.</summary>
        internal string[] Lines => Log.Split('\n', StringSplitOptions.RemoveEmptyEntries)
            .Where(l => l.StartsWith("["))
            .Select(l => l.Substring(l.IndexOf(']') + 2).TrimEnd('\r'))
            .ToArray();

        internal Run Succeeded()
        {
            Assert.True(Error == null, $"{Error}\n{Log}");
            return this;
        }

        internal Run Failed(string message)
        {
            Assert.True(Error != null, Log);
            Assert.Equal(message, Error.Message);
            return this;
        }
    }
}
