// Stand-in for the UI element handle: here always a window (the stand-in browser window of
// UiPath.UIAutomation.Activities); it carries the window's maximized state.
namespace UiPath.Core
{
    public class UiElement
    {
        public bool Maximized { get; set; }
    }
}
