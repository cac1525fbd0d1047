/*
 * Signs the user out of ACME System 1 inside a browser scope bound to the caller's Browser
 * element. It first checks for the menu's Log Out link, clicks it only if the link is found, and
 * then checks for the log-in page's submit button. The click and both checks wait up to
 * TimeoutDesired, converted to a double. Only the result of the second check decides success; a
 * missing link or a log-in button that never shows makes the method log an error and throw.
 */
using System;
using UiPath.CodedWorkflows;
using UiPath.Core;
using UiPath.UIAutomationNext.Enums;

namespace UiPath_VelriRen
{
    public partial class Logout_Acme : CodedWorkflow
    {
        /// <summary>
        /// Signs the current user out: clicks the menu's Log Out link and checks that the log-in
        /// page shows. Browser is passed by ref, as Login Acme binds it in/out.
        /// </summary>
        [Workflow]
        public void Execute(ref UiElement Browser, int TimeoutDesired)
        {
            Log("Start logging out of ACME", UiPath.Core.Activities.LogLevel.Trace);
            // The scope reads Browser in and writes its element back through out Browser into the
            // same ref, so the caller's variable holds whatever element the scope ends with.
            UseApplicationBrowser(
                    inUiElement: Browser,
                    outUiElement: out Browser,
                    timeout: Convert.ToDouble(TimeoutDesired),
                    interactionMode: default(NInteractionMode),
                    attachMode: default(NAppAttachMode),
                    windowResize: default(NWindowResize),
                    isAuthenticationRequired: false,
                    scopeGuid: "5d0c7e43-2b8a-4f61-9e07-c4a1b2d3e5f6",
                    displayName: "Use Application/Browser 'ACME'",
                    body: () =>
            {
                // One target object serves both the existence check and the click; the scope
                // selector's wildcard title accepts any ACME page, since the menu appears on every
                // signed-in page.
                var logOut = new UiPath.UIAutomationNext.TargetAnchorable {
                    ScopeSelectorArgument = "<html title='ACME System 1 - *' />",
                    FullSelectorArgument = "<webctrl aaname='Log Out' parentid='dashmenu' tag='A' />",
                    FuzzySelectorArgument = "<webctrl aaname='Log Out' parentid='dashmenu' tag='A' type='' check:text='Log Out' />",
                    SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector,
                    ElementType = UIElementType.Link,
                    FriendlyName = "'Log Out'"
                };
                // Only a signed-in page carries the link; without it there is nothing to log out of.
                Check(
                        exists: out bool outCheckState_SignedIn,
                        target: logOut,
                        mode: default(NCheckStateMode),
                        checkVisibility: false,
                        timeout: Convert.ToDouble(TimeoutDesired),
                        displayName: "Check App State 'Log Out'"
                    );
                // Starts false, so when the Log Out link is absent the click and the second check
                // are skipped and control falls into the error branch; an already signed-out page
                // therefore throws rather than succeeding quietly.
                bool outCheckState_Exists = false;
                if (outCheckState_SignedIn)
                {
                    Click(
                            target: logOut,
                            keyModifiers: NKeyModifiers.None,
                            clickType: NClickType.Single,
                            mouseButton: NMouseButton.Left,
                            activateBefore: true,
                            interactionMode: default(NChildInteractionMode),
                            timeout: Convert.ToDouble(TimeoutDesired),
                            displayName: "Click 'Log Out'"
                        );
                    // The log-in page is recognised by its exact title plus the submit button; it
                    // sets outCheckState_Exists to true only if the button is found within the
                    // timeout.
                    Check(
                            exists: out outCheckState_Exists,
                            target: new UiPath.UIAutomationNext.TargetAnchorable {
                                ScopeSelectorArgument = "<html title='ACME System 1 - Log In' />",
                                FullSelectorArgument = "<webctrl tag='BUTTON' type='submit' />",
                                FuzzySelectorArgument = "<webctrl tag='BUTTON' type='submit' aaname='Login' check:text='Login' />",
                                SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector,
                                ElementType = UIElementType.Button,
                                FriendlyName = "'Login'"
                            },
                            mode: default(NCheckStateMode),
                            checkVisibility: false,
                            timeout: Convert.ToDouble(TimeoutDesired),
                            displayName: "Check App State 'Login'"
                        );
                }
                // Success rests on the log-in page being seen, not on the click alone, because a
                // click can land without the site actually signing out.
                if (outCheckState_Exists)
                {
                    Log("Logged out successfully", UiPath.Core.Activities.LogLevel.Info);
                }
                else
                {
                    Log("Could not log out successfully", UiPath.Core.Activities.LogLevel.Error);
                    // The throw leaves the scope body and Execute, so the closing trace log is
                    // skipped on failure.
                    throw new Exception("Could not log out successfully");
                }
            });
            // Reached only after the success branch, so this trace line marks a completed logout.
            Log("End logging out of ACME", UiPath.Core.Activities.LogLevel.Trace);
        }
    }
}
