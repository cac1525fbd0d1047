// Stand-in for UI automation targets: how an activity names the element (selectors) and the application (URL) it works on.
using System.Activities;
using System.Collections.Generic;
using System.Drawing;
using UiPath.UIAutomationNext.Contracts;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.CV;

namespace UiPath.UIAutomationNext.Contracts
{
    /// <summary>A described element: its selectors and the steps by which it is searched.</summary>
    public interface ITarget
    {
        InArgument<string> FullSelectorArgument { get; }
        InArgument<string> FuzzySelectorArgument { get; }
        TargetSearchSteps SearchSteps { get; }
        bool IsNativeTextCaseSensitive { get; }
    }
}

namespace UiPath.UIAutomationNext
{
    /// <summary>An element described by selectors (used alone as an anchor).</summary>
    public class Target : ITarget
    {
        public InArgument<string> FullSelectorArgument { get; set; }
        public InArgument<string> FuzzySelectorArgument { get; set; }
        public TargetSearchSteps SearchSteps { get; set; }
        public bool IsNativeTextCaseSensitive { get; set; }
        public TargetType TargetType { get; set; }
        public double FuzzyAccuracy { get; set; }
        public int FuzzyMatches { get; set; }
        public double Accuracy { get; set; }
        public string ImageBase64 { get; set; }
        public Rectangle DesignTimeRectangle { get; set; }
        public UIElementType ElementType { get; set; }
        public UIVisionCategoryType CvType { get; set; }
        public string FriendlyName { get; set; }
    }

    /// <summary>An activity's target: selectors inside a scope (the window or page), with optional anchors.</summary>
    public class TargetAnchorable : Target
    {
        public InArgument<string> ScopeSelectorArgument { get; set; }
        /// <summary>Anchors help a real robot pick among look-alikes; the stand-in ignores them.</summary>
        public List<ITarget> Anchors { get; set; }
        public NElementVisibility Visibility { get; set; }
        public bool IsResponsive { get; set; }
        public string InformativeScreenshot { get; set; }
        public string BrowserURL { get; set; }
        public SelectorStrategy SelectionStrategy { get; set; }
        public NPositioningMatchType PositioningType { get; set; }
        public double DesignTimeScaleFactor { get; set; }
        public NTargetVersion Version { get; set; }
        public string Guid { get; set; }
        public string Reference { get; set; }
        public string ContentHash { get; set; }
    }

    /// <summary>The application a Use Application/Browser card opens: here a browser at Url.</summary>
    public class TargetApp
    {
        public InArgument<string> Url { get; set; }
        public InArgument<string> Selector { get; set; }
        public NBrowserType BrowserType { get; set; }
        public string Title { get; set; }
        public bool IsExactTitleEnabled { get; set; }
        public string InformativeScreenshot { get; set; }
        public string IconBase64 { get; set; }
        public Rectangle Area { get; set; }
        public string Reference { get; set; }
        public string ContentHash { get; set; }
    }
}
