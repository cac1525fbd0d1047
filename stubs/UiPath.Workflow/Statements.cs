// Stand-in for the workflow runtime's statements, each with its plain meaning.
using System.Collections.ObjectModel;

namespace System.Activities.Statements
{
    public sealed class Sequence : Activity
    {
        public Collection<Activity> Activities { get; } = new Collection<Activity>();

        public Collection<Variable> Variables { get; } = new Collection<Variable>();

        internal override void Run(Scope scope)
        {
            var inner = new Scope(scope);
            foreach (var variable in Variables)
            {
                inner.Add(variable, variable.CreateLocation());
            }
            foreach (var variable in Variables)
            {
                if (variable.DefaultValue is ActivityWithResult initial)
                {
                    variable.GetLocation(new ActivityContext(inner)).Value = initial.Evaluate(new ActivityContext(inner));
                }
            }
            foreach (var activity in Activities)
            {
                activity?.Run(inner);
            }
        }
    }

    public sealed class If : Activity
    {
        public InArgument<bool> Condition { get; set; }

        public Activity Then { get; set; }

        public Activity Else { get; set; }

        internal override void Run(Scope scope)
        {
            var branch = (bool)Condition.Get(new ActivityContext(scope)) ? Then : Else;
            branch?.Run(scope);
        }
    }

    public sealed class Throw : Activity
    {
        public InArgument<Exception> Exception { get; set; }

        internal override void Run(Scope scope) => throw (Exception)Exception.Get(new ActivityContext(scope));
    }

    /// <summary>
    /// Unlike the workflow runtime's TryCatch, this stub has no Catches collection, so an exception
    /// from Try always leaves the activity once Finally has run.
    /// </summary>
    public sealed class TryCatch : Activity
    {
        public Activity Try { get; set; }

        public Activity Finally { get; set; }

        internal override void Run(Scope scope)
        {
            try
            {
                Try?.Run(scope);
            }
            finally
            {
                Finally?.Run(scope);
            }
        }
    }

    public sealed class Assign : Activity
    {
        public OutArgument To { get; set; }

        public InArgument Value { get; set; }

        internal override void Run(Scope scope)
        {
            var context = new ActivityContext(scope);
            To.Set(context, Value.Get(context));
        }
    }
}
