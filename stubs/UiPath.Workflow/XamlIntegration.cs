// Stand-in for the workflow runtime's compiled expressions: the interface a compiled root answers
// through, and the data context its typed contexts read and write the real locations with.
using System.Collections.Generic;
using System.Linq.Expressions;

namespace System.Activities.XamlIntegration
{
    public interface ICompiledExpressionRoot
    {
        string GetLanguage();

        bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);

        object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext);

        object InvokeExpression(int expressionId, IList<Location> locations);

        IList<string> GetRequiredLocations(int expressionId);

        Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences);
    }

    public abstract class CompiledDataContext
    {
        private readonly IList<LocationReference> locationReferences;
        private readonly IList<Location> locations;
        private readonly ActivityContext activityContext;

        protected CompiledDataContext(IList<LocationReference> locationReferences, ActivityContext activityContext)
        {
            this.locationReferences = locationReferences;
            this.activityContext = activityContext;
        }

        protected CompiledDataContext(IList<Location> locations) => this.locations = locations;

        protected CompiledDataContext(IList<LocationReference> locationReferences) => this.locationReferences = locationReferences;

        protected object GetVariableValue(int index) => Location(index).Value;

        protected void SetVariableValue(int index, object value) => Location(index).Value = value;

        protected virtual void GetValueTypeValues()
        {
        }

        protected virtual void SetValueTypeValues()
        {
        }

        /// <summary>
        /// This stub hands the expression back unchanged, while the workflow runtime's data context
        /// rewrites the expression tree it is given.
        /// </summary>
        protected Expression RewriteExpressionTree(Expression originalExpression) => originalExpression;

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod, int expressionId, Activity compiledRootActivity, ActivityContext activityContext) =>
            new DelegateLocation<T>(getMethod, setMethod);

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod) => new DelegateLocation<T>(getMethod, setMethod);

        protected static object GetDataContextActivities(Activity compiledRoot, bool forImplementation) => compiledRoot;

        /// <summary>A fresh cache for each evaluation: a context is bound to the locations it was built on.</summary>
        protected static CompiledDataContext[] GetCompiledDataContextCache(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) =>
            new CompiledDataContext[compiledDataContextCount];

        private Location Location(int index) =>
            locations != null ? locations[index] : locationReferences[index].GetLocation(activityContext);

        private sealed class DelegateLocation<T> : Location<T>
        {
            private readonly Func<T> get;
            private readonly Action<T> set;

            internal DelegateLocation(Func<T> get, Action<T> set)
            {
                this.get = get;
                this.set = set;
            }

            public override T Value
            {
                get => get();
                set => set(value);
            }
        }
    }
}
