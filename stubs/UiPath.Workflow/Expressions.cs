// Stand-in for the workflow runtime's expressions: literals, the Visual Basic value and reference
// texts, and the registry of each workflow's compiled expression root.
using System.Activities;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.CompilerServices;

namespace System.Activities.Expressions
{
    public sealed class Literal<T> : Activity<T>
    {
        public T Value { get; set; }

        /// <summary>
        /// There is no check on T here; System.Activities rejects a Literal whose T is a mutable
        /// reference type and allows only value types, string and other immutable types.
        /// </summary>
        internal override object Evaluate(ActivityContext context) => Value;
    }

    public sealed class AssemblyReference
    {
        public AssemblyName AssemblyName { get; set; }
    }

    /// <summary>
    /// The namespaces and references a text compiler would resolve names with. Every text here is
    /// answered by a compiled root, so nothing reads them.
    /// </summary>
    public static class TextExpression
    {
        public static void SetNamespacesForImplementation(object target, IList<string> namespaces)
        {
        }

        public static void SetReferencesForImplementation(object target, IList<AssemblyReference> references)
        {
        }
    }

    public static class CompiledExpressionInvoker
    {
        private static readonly ConditionalWeakTable<object, ICompiledExpressionRoot> Roots = new ConditionalWeakTable<object, ICompiledExpressionRoot>();

        public static void SetCompiledExpressionRootForImplementation(object target, ICompiledExpressionRoot compiledExpressionRoot) =>
            Roots.AddOrUpdate(target, compiledExpressionRoot);

        internal static ICompiledExpressionRoot GetRoot(object target) => target != null && Roots.TryGetValue(target, out var root) ? root : null;

        /// <summary>Asks the frame's root for the text and runs what it answers.</summary>
        internal static object Invoke(ActivityContext context, Type type, string text, bool isReference)
        {
            var scope = context.Scope;
            var locations = scope.References;
            if (scope.Root == null || !scope.Root.CanExecuteExpression(type, text, isReference, locations, out var id))
            {
                // With no compiled form this stub throws; System.Activities can instead compile
                // the Visual Basic text at run time.
                throw new InvalidOperationException($"The expression '{text}' of workflow '{scope.Owner.Name}' has no compiled form.");
            }
            return scope.Root.InvokeExpression(id, locations, context);
        }
    }
}

namespace Microsoft.VisualBasic.Activities
{
    public sealed class VisualBasicValue<TResult> : Activity<TResult>
    {
        public VisualBasicValue()
        {
        }

        public VisualBasicValue(string expressionText) => ExpressionText = expressionText;

        public string ExpressionText { get; set; }

        internal override object Evaluate(ActivityContext context) =>
            System.Activities.Expressions.CompiledExpressionInvoker.Invoke(context, typeof(TResult), ExpressionText, false);
    }

    public sealed class VisualBasicReference<TResult> : Activity<Location<TResult>>
    {
        public VisualBasicReference()
        {
        }

        public VisualBasicReference(string expressionText) => ExpressionText = expressionText;

        public string ExpressionText { get; set; }

        internal override object Evaluate(ActivityContext context) =>
            System.Activities.Expressions.CompiledExpressionInvoker.Invoke(context, typeof(TResult), ExpressionText, true);
    }
}
