// Stand-in for the UI automation enums: the members the workflows name (only the search steps and check mode act).
using System;

namespace UiPath.UIAutomationNext.Enums
{
    public enum NActivityVersion { None, V0, V1, V2, V3 }
    public enum NAppAttachMode { SingleWindow, ByInstance, ByUrlInAnyBrowser }
    public enum NAppOpenMode { IfNotOpen, Always, Never }
    public enum NApplicationCardVersion { None, V0, V1, V2020_2_OrLater }
    public enum NBrowserType { Chrome, Edge, Firefox }
    public enum NCheckStateMode { WaitAppear, Custom }
    public enum NChildInteractionMode { SameAsCard, HardwareEvents, Simulate }
    public enum NClickType { Single, Double }
    public enum NElementVisibility { None, Interactive, Full, Visible }
    /// <summary>How a field is emptied before typing: None keeps its text.</summary>
    public enum NEmptyFieldMode { None, SingleLine }
    public enum NInteractionMode { Simulate, InBrowser, HardwareEvents }
    [Flags] public enum NKeyModifiers { None = 0, Alt = 1, Ctrl = 2, Shift = 4 }
    public enum NMouseButton { Left, Right, Middle }
    public enum NPositioningMatchType { Default, Automatic, Contains }
    public enum NTargetVersion { None, V0, V1, V2, V3, V4 }
    public enum NWindowResize { None, Maximize }
    public enum SelectorStrategy { Default, Precise, RelativeFullSelector }
    public enum TargetType { Target, Native, NativeSelector }
    public enum UIElementType { None, Any, Button, HtmlElement, Image, InputBox, InputBoxPassword, Label, Link, NoElement, Table, Text }

    /// <summary>
    /// Ways a target is searched. Uia and Fuzzy are the older names of the selector and fuzzy
    /// selector steps (FindNew that of the image step): they search the same way.
    /// </summary>
    [Flags]
    public enum TargetSearchSteps
    {
        None = 0,
        Selector = 1,
        FuzzySelector = 2,
        Image = 4,
        Uia = 8,
        Fuzzy = 16,
        FindNew = 32,
    }
}

namespace UiPath.UIAutomationNext.Models.CV
{
    public enum UIVisionCategoryType { None, Any, Default }
}

namespace UiPath.UIAutomationNext.Models.ExtractData
{
    public enum LimitType { None, Rows }
}
