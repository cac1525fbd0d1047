// Stand-in for the workflow runtime (System.Activities): runs an activity tree synchronously.
// A workflow (an activity with an Implementation) runs its tree in a new frame whose locations are
// its argument properties in declaration order, then the variables and delegate arguments of the
// enclosing scopes, outer first; its Visual Basic texts are answered by its compiled expression root.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Reflection;
using System.Activities.Expressions;
using System.Activities.XamlIntegration;

namespace System.Activities
{
    public abstract class Activity
    {
        public string DisplayName { get; set; }

        protected Func<Activity> Implementation { get; set; }

        internal virtual void Run(Scope scope) => Scope.RunWorkflow(this, new Dictionary<string, object>(), scope);

        internal Func<Activity> BuildImplementation => Implementation;

        internal string Name => DisplayName ?? GetType().Name;
    }

    public abstract class ActivityWithResult : Activity
    {
        internal abstract object Evaluate(ActivityContext context);

        /// <summary>
        /// Evaluates the expression and discards the value, so Result is never written;
        /// System.Activities assigns an Activity&lt;T&gt;'s value to its Result argument when it
        /// completes.
        /// </summary>
        internal override void Run(Scope scope) => Evaluate(new ActivityContext(scope));
    }

    public abstract class Activity<TResult> : ActivityWithResult
    {
        public OutArgument<TResult> Result { get; set; }
    }

    public abstract class CodeActivity : Activity
    {
        protected abstract void Execute(CodeActivityContext context);

        internal override void Run(Scope scope) => Execute(new CodeActivityContext(scope, null));

        internal IDictionary<string, object> RunAsWorkflow(Scope scope, IDictionary<string, object> inputs)
        {
            var context = new CodeActivityContext(scope, inputs);
            Execute(context);
            return context.Outputs;
        }
    }

    /// <summary>
    /// Nothing checks this attribute here; System.Activities reports a validation error when a
    /// required argument is not bound.
    /// </summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class RequiredArgumentAttribute : Attribute
    {
    }

    public class ActivityContext
    {
        internal ActivityContext(Scope scope) => Scope = scope;

        internal Scope Scope { get; }
    }

    public sealed class CodeActivityContext : ActivityContext
    {
        private Scope inner;

        internal CodeActivityContext(Scope scope, IDictionary<string, object> inputs) : base(scope)
        {
            Inputs = inputs ?? new Dictionary<string, object>();
        }

        /// <summary>Inputs by name when this activity runs as a workflow of its own.</summary>
        public IDictionary<string, object> Inputs { get; }

        /// <summary>Outputs by name handed back when this activity runs as a workflow of its own.</summary>
        public IDictionary<string, object> Outputs { get; } = new Dictionary<string, object>();

        /// <summary>Properties seen by everything scheduled from this context.</summary>
        public ExecutionProperties Properties => new ExecutionProperties(Inner);

        private Scope Inner => inner ??= new Scope(Scope);

        /// <summary>
        /// A null argument gives default(T) here; System.Activities throws ArgumentNullException.
        /// </summary>
        public T GetValue<T>(InArgument<T> argument) => argument == null ? default : (T)argument.Get(this);

        public T GetValue<T>(InOutArgument<T> argument) => argument == null ? default : (T)argument.Get(this);

        public object GetValue(Argument argument) => argument?.Get(this);

        public void SetValue<T>(OutArgument<T> argument, T value) => argument?.Set(this, value);

        public void SetValue<T>(InOutArgument<T> argument, T value) => argument?.Set(this, value);

        public void SetValue(Argument argument, object value) => argument?.Set(this, value);

        /// <summary>
        /// Runs the child at once, inside this call; in System.Activities only a
        /// NativeActivityContext schedules children, and they run after Execute returns.
        /// </summary>
        public void ScheduleActivity(Activity activity) => activity?.Run(Inner);

        public void ScheduleAction<T>(ActivityAction<T> action, T argument)
        {
            if (action?.Handler == null)
            {
                return;
            }
            var scope = new Scope(Inner);
            if (action.Argument != null)
            {
                scope.Add(action.Argument, new Location<T> { Value = argument });
            }
            action.Handler.Run(scope);
        }

        public IDictionary<string, object> InvokeWorkflow(Activity workflow, IDictionary<string, object> inputs) =>
            Scope.RunWorkflow(workflow, inputs, Inner);

        public T GetExtension<T>() where T : class => Scope.Extensions.OfType<T>().FirstOrDefault();
    }

    public sealed class ExecutionProperties
    {
        private readonly Scope scope;

        internal ExecutionProperties(Scope scope) => this.scope = scope;

        public void Add(string name, object property) => scope.Properties[name] = property;

        public object Find(string name)
        {
            for (var s = scope; s != null; s = s.Parent)
            {
                if (s.Properties.TryGetValue(name, out var value))
                {
                    return value;
                }
            }
            return null;
        }
    }

    /// <summary>One level of the environment: the locations it adds, its properties, and its frame.</summary>
    internal sealed class Scope
    {
        private readonly Dictionary<LocationReference, Location> locations = new Dictionary<LocationReference, Location>();

        /// <summary>A scope inside the same frame as its parent.</summary>
        internal Scope(Scope parent)
        {
            Parent = parent;
            Owner = parent.Owner;
            Root = parent.Root;
            References = parent.References;
            Extensions = parent.Extensions;
        }

        /// <summary>The first scope of a workflow's frame.</summary>
        internal Scope(Scope parent, Activity owner, IList<object> extensions)
        {
            Parent = parent;
            Owner = owner;
            Root = CompiledExpressionInvoker.GetRoot(owner);
            References = new List<LocationReference>();
            Extensions = extensions;
            IsFrame = true;
        }

        internal Scope Parent { get; }

        internal Activity Owner { get; }

        internal ICompiledExpressionRoot Root { get; }

        internal IList<LocationReference> References { get; private set; }

        internal IList<object> Extensions { get; }

        internal Dictionary<string, object> Properties { get; } = new Dictionary<string, object>();

        private bool IsFrame { get; }

        internal void Add(LocationReference reference, Location location)
        {
            if (!IsFrame && ReferenceEquals(References, Parent.References))
            {
                References = new List<LocationReference>(References);
            }
            References.Add(reference);
            locations[reference] = location;
        }

        internal Location Find(LocationReference reference)
        {
            for (var s = this; s != null; s = s.Parent)
            {
                if (s.locations.TryGetValue(reference, out var location))
                {
                    return location;
                }
                if (s.IsFrame)
                {
                    break;
                }
            }
            throw new InvalidOperationException($"'{reference.Name}' is not in scope in workflow '{Owner.Name}'.");
        }

        /// <summary>
        /// Runs a workflow by argument name: an activity with an Implementation gets a frame of its
        /// argument properties; a CodeActivity gets the inputs as they are.
        /// </summary>
        internal static IDictionary<string, object> RunWorkflow(Activity workflow, IDictionary<string, object> inputs, Scope parent)
        {
            var extensions = parent?.Extensions ?? new List<object>();
            if (workflow is CodeActivity code)
            {
                return code.RunAsWorkflow(new Scope(parent, workflow, extensions), inputs);
            }
            var frame = new Scope(parent, workflow, extensions);
            var arguments = workflow.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance)
                .Where(p => typeof(Argument).IsAssignableFrom(p.PropertyType))
                .OrderBy(p => p.MetadataToken)
                .Select(p => (Property: p, Location: (Location)Activator.CreateInstance(typeof(Location<>).MakeGenericType(p.PropertyType.GetGenericArguments()[0]))))
                .ToList();
            foreach (var (property, location) in arguments)
            {
                frame.Add(new ArgumentReference(property.Name, property.PropertyType.GetGenericArguments()[0]), location);
            }
            var context = new ActivityContext(frame);
            foreach (var (property, location) in arguments)
            {
                var own = (Argument)property.GetValue(workflow);
                var isOut = property.PropertyType.GetGenericTypeDefinition() == typeof(OutArgument<>);
                // Input names that match no argument, or that match an Out argument, are ignored
                // here; System.Activities' WorkflowInvoker throws when an input key maps to no In
                // or InOut argument.
                if (inputs != null && inputs.TryGetValue(property.Name, out var value) && !isOut)
                {
                    location.Value = value;
                }
                else if (own is InArgument && own.Expression != null)
                {
                    location.Value = own.Get(context);
                }
            }
            workflow.BuildImplementation?.Invoke()?.Run(frame);
            var outputs = new Dictionary<string, object>();
            foreach (var (property, location) in arguments.Where(a => !typeof(InArgument).IsAssignableFrom(a.Property.PropertyType)))
            {
                outputs[property.Name] = location.Value;
            }
            return outputs;
        }
    }

    internal sealed class ArgumentReference : LocationReference
    {
        private readonly string name;
        private readonly Type type;

        internal ArgumentReference(string name, Type type)
        {
            this.name = name;
            this.type = type;
        }

        protected override string NameCore => name;

        protected override Type TypeCore => type;
    }

    public sealed class WorkflowInvoker
    {
        private readonly Activity workflow;

        public WorkflowInvoker(Activity workflow) => this.workflow = workflow;

        public WorkflowInstanceExtensionManager Extensions { get; } = new WorkflowInstanceExtensionManager();

        public IDictionary<string, object> Invoke(IDictionary<string, object> inputs)
        {
            var root = new Scope(null, workflow, Extensions.Items);
            return Scope.RunWorkflow(workflow, inputs, root);
        }

        public static IDictionary<string, object> Invoke(Activity workflow, IDictionary<string, object> inputs) =>
            new WorkflowInvoker(workflow).Invoke(inputs);
    }

    public sealed class WorkflowInstanceExtensionManager
    {
        internal List<object> Items { get; } = new List<object>();

        public void Add(object singletonExtension) => Items.Add(singletonExtension);
    }

    public abstract class LocationReference
    {
        public string Name => NameCore;

        public Type Type => TypeCore;

        protected abstract string NameCore { get; }

        protected abstract Type TypeCore { get; }

        public Location GetLocation(ActivityContext context) => context.Scope.Find(this);
    }

    public enum VariableModifiers
    {
        None,
        ReadOnly,
        Mapped,
    }

    public abstract class Variable : LocationReference
    {
        public new string Name { get; set; }

        public VariableModifiers Modifiers { get; set; }

        protected override string NameCore => Name;

        internal abstract Activity DefaultValue { get; }

        internal abstract Location CreateLocation();
    }

    public sealed class Variable<T> : Variable
    {
        /// <summary>The initial value, evaluated where the variable is in scope.</summary>
        public Activity<T> Default { get; set; }

        protected override Type TypeCore => typeof(T);

        internal override Activity DefaultValue => Default;

        internal override Location CreateLocation() => new Location<T>();
    }

    public abstract class DelegateArgument : LocationReference
    {
        public new string Name { get; set; }

        protected override string NameCore => Name;
    }

    public sealed class DelegateInArgument<T> : DelegateArgument
    {
        protected override Type TypeCore => typeof(T);
    }

    public sealed class ActivityAction<T>
    {
        public DelegateInArgument<T> Argument { get; set; }

        public Activity Handler { get; set; }

        public string DisplayName { get; set; }
    }

    public abstract class Location
    {
        public object Value
        {
            get => ValueCore;
            set => ValueCore = value;
        }

        protected abstract object ValueCore { get; set; }
    }

    public class Location<T> : Location
    {
        private T value;

        public new virtual T Value
        {
            get => value;
            set => this.value = value;
        }

        protected override object ValueCore
        {
            get => Value;
            set => Value = value == null ? default : (T)value;
        }
    }
}
