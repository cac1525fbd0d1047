/*
 * Opens the work-items page in a browser the caller already holds and confirms that it loaded.
 * Execute first runs the home-page navigation workflow with the browser element and the timeout,
 * then takes back the browser element that workflow returns. That element scopes one
 * attached-browser block: inside it, a click on the dashboard's Work Items button is followed by a
 * check for the work-items page's introductory paragraph. Browser is passed by ref, so the
 * caller's handle is replaced by the element each step hands back. If the check fails, the method
 * logs an error and throws, which ends the navigation.
 */
using System;
using System.Collections.Generic;
using System.Net.Mail;
using UiPath.CodedWorkflows;
using UiPath.Core;
using UiPath.UIAutomationNext.Enums;
using UiPath_VelriRen.Navigation;

namespace UiPath_VelriRen.Navigation
{
    public partial class Navigate_to_work_items : CodedWorkflow
    {
        /// <summary>
        /// Workflow entry point. Browser must point to an open browser that the home-page workflow
        /// can drive. TimeoutDesired is used unchanged as the timeout for the attach, the click and
        /// the check; for example, 30 becomes 30.0 for each. The worst-case wait is therefore the
        /// sum of those steps plus whatever the invoked home-page workflow spends.
        /// </summary>
        [Workflow]
        public void Execute(ref UiElement Browser, int TimeoutDesired)
        {
            // Trace level keeps this start marker out of normal runs but lets a detailed log show
            // where navigation began.
            Log("Start navigating to work items", UiPath.Core.Activities.LogLevel.Trace);
            // The keys must match the argument names of the invoked workflow file. The int timeout
            // is boxed into the object-valued dictionary, and the current browser element goes in
            // as the value of Browser.
            Dictionary<string, object> rvInvokeWorkflowFile_Arguments = new Dictionary<string, object>{{"Browser", Browser}, {"TimeoutDesired", TimeoutDesired}};
            // Going to the home page first puts the dashboard menu on screen. The click target
            // below is scoped to a page with the dashboard title, so without this step the Work
            // Items button would not be found.
            IDictionary<string, object> outInvokeWorkflowFile_Arguments = RunWorkflow(@"Navigation\Navigate to home page.xaml", rvInvokeWorkflowFile_Arguments);
            // The invoked workflow may hand back a different browser element, so the local handle
            // is refreshed from its outputs. A missing Browser key, or a value that is not a
            // UiElement, throws here before any UI action runs.
            Browser = (UiElement)outInvokeWorkflowFile_Arguments["Browser"];
            // Attaches to the browser through the refreshed element. The attached element is
            // written back into Browser through outUiElement, and through ref it also reaches the
            // caller. Interaction, attach and resize use their default modes, and no
            // authentication is requested. The body lambda runs inside this scope, so the click
            // and the check resolve their selectors against this browser.
            UseApplicationBrowser(
                    inUiElement: Browser,
                    outUiElement: out Browser,
                    timeout: Convert.ToDouble(TimeoutDesired),
                    interactionMode: default(NInteractionMode),
                    attachMode: default(NAppAttachMode),
                    windowResize: default(NWindowResize),
                    isAuthenticationRequired: false,
                    scopeGuid: "95a47be2-6d64-4e80-a2fe-6d503caaea51",
                    displayName: "Use Application/Browser 'Dashboard'",
                    body: () =>
            {
                // The target allows three ways to locate the button: the full selector, the fuzzy
                // selector (fuzzy accuracy 0.5, up to 100 matches) and the stored image (accuracy
                // 0.8). activateBefore brings the window to the front before the single left
                // click. The click has no return value, so whether navigation worked is judged
                // only by the check that follows.
                Click(
                        target: new UiPath.UIAutomationNext.TargetAnchorable {
                            Visibility = default(NElementVisibility),
                            IsResponsive = false,
                            InformativeScreenshot = "b03f2725449bac500024ea7f01ba77d0.png",
                            ScopeSelectorArgument = "<html title='ACME System 1 - Dashboard' />",
                            BrowserURL = "https://acme-test.uipath.com/home",
                            SelectionStrategy = default(SelectorStrategy),
                            PositioningType = default(NPositioningMatchType),
                            DesignTimeScaleFactor = 0d,
                            Version = default(NTargetVersion),
                            Guid = "19cf4e0b-b079-4391-bd89-733a552c94d2",
                            FullSelectorArgument = "<webctrl aaname='Work Items' parentid='dashmenu' tag='BUTTON' />",
                            FuzzySelectorArgument = "<webctrl aaname='Work Items' parentid='dashmenu' tag='BUTTON' type='button' check:text='Work Items' />",
                            SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                            TargetType = default(TargetType),
                            FuzzyAccuracy = 0.5d,
                            FuzzyMatches = 100,
                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAK4AAAArCAYAAADhcbOFAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAQKSURBVHhe7Z29SiRBFEb3ncyNzc2Nzc1NjU3NDQUFBREEDTQRA1FBMRBEBDHxDXo5vfPNXu9Uzw8u2134FRymq/rWreqpM2WPysyvxsWlwmJxXaosFtelyjIh7sfHR3NxcdEcHx83BwcHzd7enjG9cHh42Jyfnzfv7+8jO/+WL+Le39+3wdfX183T01Pz8vLSvL29GdMLz8/Pzc3NTSvx4+PjyNI/ZSwuOy3SImwpiTF9wQbKT/+4847FZUtmpy11NKZv2HlxVGUsLrstW3OpkzF9o11XZSwu9xGlDsYMBRxVsbimGiyuqRKLa6rE4poqsbimSiyuqZIqxOX/Jfb39ycoxZqfweDFRdrl5eVmaWlpgo2NjWKfeaDvysrKRPvW1labe2dn50s7LxTamU9sXwTGI3/pXAli8xzzvH4qgxdXwmxvb3/ZbanTvr6+3i5whMW9u7sr5hNdIq6trbWy5BdFSaJF+a64XBdzjjE/lWrE5TGf00KWQOgcnyEu72Bqy5Ii9Hd2eLC4/46qxe2CBUe00rlIlhExaGMXzmNmyRUj8ngIR26dJ1cWl7rOxb4iiitpYz7a55lH7ks9tmkMwbgxPs55KFQn7u7ubvtEToPFkyTQddugWNURTXLSznmONQfFSRbFAuPFXNRjH7UpJ8cQz2eIjTGSTfXSPLiG2IdjYoilTk7q8QVLjObVNUbXi6svqhJXxwgyL7yxi4tUyq06CxgXmP75GMgX65AXmFx5XAnCI8RzJRSrepaK/KVry/OQlKBr1nVCzJPHGCpVibu6ujohzDROTk7avryRK50H5YYoicblmDHj4lPvEka7XxZGbcRAqX9mlrjMQ/kyXfPQdWVx4/O66Dz7oBpxebOVn/BZIDqUzgkWhoWFvEiMJ6F5VPt3xKWvrinmLDGPuHmMTJ6Hxp4mrqAfsTBrnP9NNeIu+uTp12Wz5EAGFk1CxXO0sajkie2lhS7dKuT5xrZS3gyx08TtEi7yHXEF/WeN87+pStzNzc32SZwH7m2JL+WMSLgohCAP7V2Scl5tCBLjZokL5ECaGBMhdpq4pXkopusFNEtcYuMYQI5p8+yDwYvLbwT4cc+TuQj0mfVHCMHClHYULXJceBGFh9w/C1Nqk2Sl/EA7fWKbxqMv9TwPiFLmMefZcanHfEOTFgYvrjElLK6pEotrqsTimiqxuKZKLK6pEotrqsTimiqxuKZKLK6pkqK4R0dH/rRGM1hwk08UVRmLe3l52X4GaamTMX3D/6CcnZ2NbA3ifn5+tp8/6l3XDA19Nu7r6+vI1iAu5fb2tg1g5/X3P5i+wcGHh4f2i3Surq5Glv4pX8Sl8F0Qp6enrcDcDBvTFziIi9wF5DIhrovL8EvT/Aaz4Rpxr82KsQAAAABJRU5ErkJggg==",
                            DesignTimeRectangle = new System.Drawing.Rectangle(533, 311, 170, 39),
                            IsNativeTextCaseSensitive = false,
                            ElementType = UIElementType.Link,
                            Accuracy = 0.8d,
                            CvType = default(UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                            FriendlyName = "'Work Items'",
                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/2mKTZuziekurrgU9mnZcbA",
                            ContentHash = "vbHRJpo54kuyasPPDM-_GA"
                        },
                        keyModifiers: NKeyModifiers.None,
                        clickType: NClickType.Single,
                        mouseButton: NMouseButton.Left,
                        activateBefore: true,
                        interactionMode: default(NChildInteractionMode),
                        timeout: Convert.ToDouble(TimeoutDesired),
                        displayName: "Click 'Work items'"
                    );
                // Confirms arrival by looking for the introductory paragraph of the work-items
                // page, matched on its text and scoped to that page's title. With checkVisibility
                // false, the element only has to be found, not shown on screen. The outcome comes
                // back in outCheckState_Exists, and the branch below decides what happens next.
                Check(
                        exists: out bool outCheckState_Exists,
                        target: new UiPath.UIAutomationNext.TargetAnchorable {
                            Visibility = default(NElementVisibility),
                            IsResponsive = false,
                            InformativeScreenshot = "af8ff4322687bb5d15ed04a48ae97cf6.png",
                            ScopeSelectorArgument = "<html title='ACME System 1 - Work Items' />",
                            BrowserURL = "https://acme-test.uipath.com/work-items",
                            SelectionStrategy = default(SelectorStrategy),
                            PositioningType = default(NPositioningMatchType),
                            DesignTimeScaleFactor = 0d,
                            Version = default(NTargetVersion),
                            Guid = "4e8757e9-3947-478c-8af8-712d58586646",
                            FullSelectorArgument = "<webctrl tag='P' aaname='Please find below your work items. They need to be completed in the order specified by your manager.' />",
                            FuzzySelectorArgument = "<webctrl tag='P' aaname='Please find below your work items. They need to be completed in the order specified by your manager.' type='' check:text='Please find below your work items. They need to be completed in the order specified by your manager.' />",
                            SearchSteps = TargetSearchSteps.Selector | TargetSearchSteps.FuzzySelector | TargetSearchSteps.Image,
                            TargetType = default(TargetType),
                            FuzzyAccuracy = 0.5d,
                            FuzzyMatches = 100,
                            ImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAzoAAAAVCAYAAACOo5vKAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAApnSURBVHhe7Zv9sRQ5EgfPJ8xYN/gbC/ACKzADM7CGiyQu93Lr1PM+uLfDm62MULRaKlX9qtSop2H3Xz+WZVmWZVmWZVkejP3QWZZlWZZlWZbl4dgPnWVZlmVZlmVZHo790FmWZVmWZVmW5eHYD51lWZZlWZZlWR6OPz90vn79+uPDhw//0759+/Zz/vPnzz/bvUCHmj59+vRiLa6fmPdL+P79+881XP/pPKd+rde9a/fly5ef8U+NZ+Tjx493fc5fC/vwxx9//Ofuv1w997dwzXt7vp9zRr32+buqL88Tz8xLqE6uL13//+I12u8BGtEK/vllL2jsy0u4ekbuuQ/LsizL2/GXD535Iu+PpKsXxN8FL7hfib8fOm/DS+v3O9WuP6CEsXs+56/l6of4fuj8ldc+f1f1fQ3VyfVeP7Dfy4dOQS978VqunpF77sOyLMvydtz80AF/FMwXBLbM0fhhJP6N25zzx5OtPzTw6/j84Qn16Q9RtaCj66uxMbWZ+EO9PkrH1TZ/LOmD5sty/ohApy9odM1aT3ts5npjWFPjSn1wpTGvbpjaTzr173patXPv3NTA+vqDxuRqk45NXcZRl3bqmT7V/hzw3doAY93zmUtjqZV+47Jm6lB7fdcGHY5jU057D9beNdiV1qZzjtHMoZy01u6W1jL1Sf1af7XWNzrM3X1QW+3Uht/GYY02Pi/e0+S19QV0qI355lYtUt30sWG9GmaMK22Tkx36GbdB4xtbTvWy3s5NWqPO028s/YE+aeqSWR8gNv3q4561+u2zTitzT077MveBPhhX0N57MJ/S++qedfXZZdxaqIX5qdV1rVNzr31taKwFfGPn+Myva/AhXUO/sW7l6NyyLMs9uPmhMw9fDzYPSsDGQ8yDTbDxEMWPBy1rHPeFBR7Y2pW+cKqFta43vi8P+h662FebqN8DvZqvtNnnOjVjzzrHgT7jambeeFJ7wLba1dR6tw/41I6r2ifM6bt26oTm3rrad3014GvmBebGtX0ghmsakz521pX+SVtzwdbx53DSy5j5qHXuLVQD++M4a04arJt2V3sK9Ls/Pje1m9qwuxVX6q85FNec7G5pLTMu6xm7ysG+MbnOOfr6PWljrOutr2vwoy+u8Kv1Jb5xmNemMSdTZ+3oW88rbRNs1FA7++YwNaHVdfVRO/tqmtQftVAv46da0OiraebYGrsGG3xD+9iqC1v7V/UA+sYrjFUXvomjXsHuVAvsXcu8MfBxqkP7wBrt1HLCda3Hyad9wac1cQ2YH/bQfmtXf64xx/o+aTjVa1mW5e/iyf9HhwMLOMw82DoOfeEUDmMPwCsb5jveOKW+aoNfD31AGwdsD2aY92LeUrsrbR70XKsLsPeFxRUbxmjacSXOpPH0AcSqvbWkVXu1cD3VEbCzZtqps3VVC2DHGuvj/quBdfqctF6nfuGeGPhqDejrf+7RVdynOK2ddbMOt7TS1IrtSc+pbq6ZtaOPDugaUE/Xw7yX1soc6s8cytTadbe0FuxaR2D9rLl2xlALNs3HvJ/SZkzsm5dxaw/tg3GeW9/mz3xzaz6lOrm2fq3PlbbJjNMcmJNqhan9VK9Z78lVjoxXazVVg/6huQtxO96+PvFBX1ij5tYa5r3MfWhtuJpL4xTs9cvVmqhR1D/rio2+p5Yy101b5oxdZj5qhalRjAXYd03vWd+YVzkuy7Lcgyf/0zXxYPMlMpsHJYdcx+chbPPwI2bHaT1QpQf1PGSZE9ZzwKKHvqh7cmXH9Upbbbhvjq0jc9x76GvH2hPYsqa2xuqLBP/YTu23XmZF/+rXl33Ar33A/vTyUgNrzXvSerWvr9kYJ1b90XefXSfMde1zMacy62atb2nVjpxYf9LgemwAn+bHmumXMWs1G2tnffDfezFu+2oA7qfeW3ZXWifUsHUUNLbm2pmrWk773304aWtMtbXh0zhc7c/2kvpiZ/4zN3yZT6lOrq0f/eqcDW1Fu8axVjTmZMZi3vvGsKHjVO8ydQr9ajUvWu1ttZl0vP2Z52xow95aA2t7L6fauN/0macWtSnE0p7YQv9Uh1nXxptaylw3bZnzWWCce5t2XFsD6who6xoaYN81vZ/2tFOOy7Is9+DFHzpwdXhNHxx2pwMbux66HrK3qK9qIR5zgjYOWA9ZmfdC7Cu7K23kjg3XmWNrQB+dzmNLU/sJ82lcYqFLsGF+5lQtXG/FYR0+aOSBbffOGII//BvT/cdGDfjAZtJ6nfon8DP16PtqLxnvmqcwpzLrZh1uaQX8YHcV/1Q3ba/qBl1TZqyr2K2VOdQf99iUqbXrbmkt2LWOMmuunTHUgk3zoU+OT2kzJvYzL6g9tF+eW190khMw39yaT6lOrq6H1udK22TGsVY05qRaYWo/aZ31vgX+zIs1xJdqqobS3EvH29cnGumfaK1h3gtj1dXaAP4Za04T7JmvfzWK+udziI05TC1l7se0ZQ6b+oPmw/WkcWoyFmDfNb1nPbaTqXVZluUevOpDpwelhyOHGodpfTDu4doDj1iOzzX0GZv0oJ6HbO3VAp3DnrkJWhjnCtg9pa0vhOavjdoAX/qzxsY6ga2+pZrUy/x8keBbO67VMdHnaS00d+NwnTHVA4x1Tjo+bYjhHtX3Ve1BO2Cce+DaNU9BvvqUWTf8uV8nDebh/VXNp73Pgn3zgWpo39qZL321YXfK3bhSf+TSOXGNuXJ9jtbS/MDadb35MDZza0ygj90tbehQC1e0yYzjPvxqfYlvHHOU+iq3dNLXxy1tpT6sL/b2ZfpAr+umDuxab+tV9CfoVi/j+quPqaH711oCdmhgrDWxzzr3R1to3lM/fTUWxmo395K4nT+BPTbqAMbMTy1cZx3wr93cizLzOe0bNo0LjGvHtTWwjtM3dtyDc0JfHycNJ3/Lsiz34FUfOoAth5iHmjhG6+GITecKfh1vjMLB7WFaLejoCwkfxAVfJvrlOjFvD/VZg5M2/XqAN7ce+MD91boT+Jo+oPU2P5j6XNu4J9Qs2LeOwJi+sYf58pp+5gsWZt7m4j19m7lNP/TV1+fKvq26TnUsVzm3bsQ1d2is7gNgO8dEndXX/NCh36kbO+eqpbmjuf6KNuI9TT1Fv322yi2tpXataf1af3Rwb/0Ybz70yV1txNWH4LdxamMcsJ7m/iv1xa81YL5xWGc+hRj6pLWG9E9aadU2qZ0xjVMco51iO6cGa3B6TgA717Q+3Ndf69C60gqaHFdDa9I+8ayJz4+teqvRmk8cr10hTmt1Qg2T1qF7OHVZP/pXseZ+TFvmrLW+HeMK2De/1rFaXaM/1jhHvz66zv2ZWq/qsyzL8pb8+aGz/B7wwujLcHkf8FLvD73lbZg/npbfE/bokc6x55zL/MDvj/9Hph9Hy7IsvzP7ofMbwY+D/bH8/vBvZvfF//bsh8774JH+PDznXPZfNB71uey/PtH+KR90y7K8f/ZDZ1mWZVmWZVmWh2M/dJZlWZZlWZZleTj2Q2dZlmVZlmVZlodjP3SWZVmWZVmWZXk49kNnWZZlWZZlWZYH48ePfwOa2yjJHaoI/QAAAABJRU5ErkJggg==",
                            DesignTimeRectangle = new System.Drawing.Rectangle(547, 248, 823, 17),
                            IsNativeTextCaseSensitive = false,
                            ElementType = UIElementType.HtmlElement,
                            Accuracy = 0.8d,
                            CvType = default(UiPath.UIAutomationNext.Models.CV.UIVisionCategoryType),
                            FriendlyName = "'Please find'",
                            Reference = "R-tCXHHCf02Oi2KphFNhyQ/QaEIV4edvUiH3irtQW0zww",
                            ContentHash = "HXFctqwOxkWcffdR0vEKSg"
                        },
                        mode: default(NCheckStateMode),
                        checkVisibility: false,
                        timeout: Convert.ToDouble(TimeoutDesired),
                        displayName: "Check App State 'Please find'"
                    );
                // This is the only path that lets the navigation finish quietly. An element found
                // with the default check mode counts as success.
                if (outCheckState_Exists)
                {
                    // Info level makes the successful arrival visible in normal logs, unlike the
                    // trace-level start and end markers.
                    Log("Navigated successfully to work items", UiPath.Core.Activities.LogLevel.Info);
                }
                else
                {
                    // The error is logged before the throw, so the reason appears in the log even
                    // if a caller catches the exception.
                    Log("Could not navigate to work items", UiPath.Core.Activities.LogLevel.Error);
                    // A plain Exception with the same message as the log entry stops the body.
                    // Callers that need to tell this failure apart from others can only match on
                    // the message text.
                    throw new Exception("Could not navigate to work items");
                }
            });

            // Runs only after UseApplicationBrowser returns normally. If the log shows the error
            // above with no end marker after it, the work-items check failed.
            Log("End navigating to work items", UiPath.Core.Activities.LogLevel.Trace);
        }
    }
}
