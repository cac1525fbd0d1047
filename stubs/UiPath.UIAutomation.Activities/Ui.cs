// Stand-in for the UI automation engine: finds the window and target elements and acts on them (shared by activities and coded calls).
using System;
using System.Activities;
using AcmeSite;
using UiPath.Core;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;

namespace UiPath.UIAutomationNext
{
    internal static class Ui
    {
        /// <summary>Name of the execution property under which a card shows its window to the activities inside it.</summary>
        internal static readonly string WindowProperty = typeof(UiElement).FullName;

        /// <summary>The card's window: the given element (a browser window), else a new window opened at the URL.</summary>
        internal static BrowserWindow OpenWindow(UiElement inUiElement, string url, string displayName)
        {
            if (inUiElement != null)
                return inUiElement as BrowserWindow
                    ?? throw new InvalidOperationException($"{displayName}: the input element '{inUiElement}' is not a browser window.");
            if (!string.IsNullOrWhiteSpace(url)) return new BrowserWindow(url);
            throw new InvalidOperationException($"{displayName}: no browser to use: neither an input element nor the application's URL is given.");
        }

        /// <summary>The window an activity works in: its own InUiElement, else the one of the enclosing card.</summary>
        internal static BrowserWindow WindowOf(CodeActivityContext context, InArgument<UiElement> inUiElement, string displayName)
        {
            var element = context.GetValue(inUiElement) ?? context.Properties.Find(WindowProperty) as UiElement;
            if (element is BrowserWindow window) return window;
            throw new InvalidOperationException(element == null
                ? $"{displayName}: no browser window: the activity must be inside Use Application/Browser."
                : $"{displayName}: '{element}' is not a browser window.");
        }

        /// <summary>
        /// The element a target names in the window, or null. The scope must match; then the full selector is
        /// tried (Selector step), then the fuzzy selector (FuzzySelector step). Image steps and anchors are not used.
        /// </summary>
        internal static Element Find(CodeActivityContext context, BrowserWindow window, TargetAnchorable target)
        {
            if (target == null) return null;
            var caseSensitive = target.IsNativeTextCaseSensitive;
            if (!Selectors.ScopeMatches(context.GetValue(target.ScopeSelectorArgument), window, caseSensitive)) return null;
            var steps = target.SearchSteps == TargetSearchSteps.None ? TargetSearchSteps.Selector : target.SearchSteps;
            Element found = null;
            if ((steps & (TargetSearchSteps.Selector | TargetSearchSteps.Uia)) != 0)
                found = Selectors.Find(context.GetValue(target.FullSelectorArgument), window, caseSensitive);
            if (found == null && (steps & (TargetSearchSteps.FuzzySelector | TargetSearchSteps.Fuzzy)) != 0)
                found = Selectors.Find(context.GetValue(target.FuzzySelectorArgument), window, caseSensitive);
            return found;
        }

        /// <summary>The target's element; when missing, null if continueOnError, else an exception naming the activity and selector.</summary>
        internal static Element Require(CodeActivityContext context, BrowserWindow window, TargetAnchorable target, string displayName, double timeout, bool continueOnError)
        {
            var found = Find(context, window, target);
            if (found != null || continueOnError) return found;
            throw new InvalidOperationException(
                $"{displayName}: could not find the UI element {Describe(context, target)} in {window} (waited {timeout} s; the page changes only through an action).");
        }

        private static string Describe(CodeActivityContext context, ITarget target)
        {
            if (target == null) return "(no target)";
            var scope = target is TargetAnchorable anchorable ? context.GetValue(anchorable.ScopeSelectorArgument) : null;
            var selector = context.GetValue(target.FullSelectorArgument);
            if (string.IsNullOrEmpty(selector)) selector = context.GetValue(target.FuzzySelectorArgument);
            return scope + selector;
        }

        internal static void Click(CodeActivityContext context, BrowserWindow window, TargetAnchorable target, string displayName, double timeout, bool continueOnError)
        {
            var element = Require(context, window, target, displayName, timeout, continueOnError);
            if (element != null) window.Click(element);
        }

        internal static bool Check(CodeActivityContext context, BrowserWindow window, TargetAnchorable target) =>
            Find(context, window, target) != null;

        internal static void TypeInto(CodeActivityContext context, BrowserWindow window, TargetAnchorable target, string displayName, double timeout, bool continueOnError, string text, bool emptyFirst)
        {
            var element = Require(context, window, target, displayName, timeout, continueOnError);
            if (element == null) return;
            if (emptyFirst) element.Value = "";
            element.Value += text ?? "";
        }
    }
}
