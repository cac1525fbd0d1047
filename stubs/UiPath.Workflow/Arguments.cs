// Stand-in for the workflow runtime's arguments: an argument evaluates its expression in the scope
// of the activity that holds it; an out or in/out argument's expression yields a Location to write.
namespace System.Activities
{
    public enum ArgumentDirection
    {
        In,
        Out,
        InOut,
    }

    public abstract class Argument
    {
        public ActivityWithResult Expression { get; set; }

        public int EvaluationOrder { get; set; }

        public abstract ArgumentDirection Direction { get; }

        /// <summary>
        /// Each GetValue evaluates the expression again, and EvaluationOrder is never read;
        /// System.Activities evaluates an activity's arguments once, in EvaluationOrder, before the
        /// activity executes.
        /// </summary>
        internal virtual object Get(ActivityContext context) => Expression?.Evaluate(context);

        internal virtual void Set(ActivityContext context, object value) =>
            throw new InvalidOperationException("An in argument cannot be assigned.");

        private protected Location GetLocation(ActivityContext context) =>
            Expression?.Evaluate(context) as Location;
    }

    public abstract class InArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.In;
    }

    public sealed class InArgument<T> : InArgument
    {
        public InArgument()
        {
        }

        public InArgument(T constValue) => Expression = new Expressions.Literal<T> { Value = constValue };

        public InArgument(Activity<T> expression) => Expression = expression;

        public new Activity<T> Expression
        {
            get => (Activity<T>)base.Expression;
            set => base.Expression = value;
        }

        public static implicit operator InArgument<T>(T constValue) => new InArgument<T>(constValue);

        public static implicit operator InArgument<T>(Activity<T> expression) => new InArgument<T>(expression);
    }

    public abstract class OutArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.Out;

        internal override object Get(ActivityContext context) => GetLocation(context)?.Value;

        internal override void Set(ActivityContext context, object value)
        {
            var location = GetLocation(context);
            if (location != null)
            {
                location.Value = value;
            }
        }
    }

    public sealed class OutArgument<T> : OutArgument
    {
        public OutArgument()
        {
        }

        public OutArgument(Activity<Location<T>> expression) => Expression = expression;

        public new Activity<Location<T>> Expression
        {
            get => (Activity<Location<T>>)base.Expression;
            set => base.Expression = value;
        }
    }

    public abstract class InOutArgument : OutArgument
    {
        public override ArgumentDirection Direction => ArgumentDirection.InOut;
    }

    public sealed class InOutArgument<T> : InOutArgument
    {
        public InOutArgument()
        {
        }

        public InOutArgument(Activity<Location<T>> expression) => Expression = expression;

        public new Activity<Location<T>> Expression
        {
            get => (Activity<Location<T>>)base.Expression;
            set => base.Expression = value;
        }
    }
}
