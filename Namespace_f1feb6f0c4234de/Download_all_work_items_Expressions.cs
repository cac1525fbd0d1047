#pragma warning disable 1591

namespace Namespace_f1feb6f0c4234de
{
    public class Download_all_work_items_Expressions : System.Activities.XamlIntegration.ICompiledExpressionRoot
    {
        private System.Activities.Activity rootActivity;
        
        private object dataContextActivities;
        
        private bool forImplementation;
        
        public Download_all_work_items_Expressions(System.Activities.Activity rootActivity)
        {
            this.forImplementation = true;
            if ((rootActivity == null))
            {
                throw new System.ArgumentNullException("rootActivity");
            }
            this.rootActivity = rootActivity;
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public string GetLanguage()
        {
            return "VB";
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext)
        {
            if ((this.dataContextActivities == null))
            {
                this.dataContextActivities = Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(this.rootActivity, this.forImplementation);
            }
            if ((expressionId == 0))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[1] == null))
                {
                    dataContextCache[1] = new Download_all_work_items_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2)(dataContextCache[1]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 3))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr3Get();
            }
            if ((expressionId == 4))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[1] == null))
                {
                    dataContextCache[1] = new Download_all_work_items_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2)(dataContextCache[1]));
                return typedDataContext.GetLocation<UiPath.Core.UiElement>(typedDataContext.ValueType___Expr5Get, typedDataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 6))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[1] == null))
                {
                    dataContextCache[1] = new Download_all_work_items_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2)(dataContextCache[1]));
                return typedDataContext.GetLocation<UiPath.Core.UiElement>(typedDataContext.ValueType___Expr7Get, typedDataContext.ValueType___Expr7Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 8))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[2] == null))
                {
                    dataContextCache[2] = new Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly)(dataContextCache[2]));
                return typedDataContext.ValueType___Expr9Get();
            }
            if ((expressionId == 10))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[3] == null))
                {
                    dataContextCache[3] = new Download_all_work_items_Expressions_TypedDataContext3(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext3 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext3)(dataContextCache[3]));
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr10Get, typedDataContext.ValueType___Expr10Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 11))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[0] == null))
                {
                    dataContextCache[0] = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)(dataContextCache[0]));
                return typedDataContext.ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[1] == null))
                {
                    dataContextCache[1] = new Download_all_work_items_Expressions_TypedDataContext2(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext2)(dataContextCache[1]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr13Get, typedDataContext.ValueType___Expr13Set, expressionId, rootActivity, activityContext);
            }
            if ((expressionId == 14))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[4] == null))
                {
                    dataContextCache[4] = new Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly)(dataContextCache[4]));
                return typedDataContext.ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                System.Activities.XamlIntegration.CompiledDataContext[] dataContextCache = Download_all_work_items_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(this.dataContextActivities, activityContext, rootActivity, forImplementation, 6);
                if ((dataContextCache[5] == null))
                {
                    dataContextCache[5] = new Download_all_work_items_Expressions_TypedDataContext4(locations, activityContext, true);
                }
                Download_all_work_items_Expressions_TypedDataContext4 typedDataContext = ((Download_all_work_items_Expressions_TypedDataContext4)(dataContextCache[5]));
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr15Get, typedDataContext.ValueType___Expr15Set, expressionId, rootActivity, activityContext);
            }
            return null;
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public object InvokeExpression(int expressionId, System.Collections.Generic.IList<System.Activities.Location> locations)
        {
            if ((expressionId == 0))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr0Get();
            }
            if ((expressionId == 1))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr1Get();
            }
            if ((expressionId == 2))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr2Get, typedDataContext.ValueType___Expr2Set);
            }
            if ((expressionId == 3))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr3Get();
            }
            if ((expressionId == 4))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr4Get();
            }
            if ((expressionId == 5))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<UiPath.Core.UiElement>(typedDataContext.ValueType___Expr5Get, typedDataContext.ValueType___Expr5Set);
            }
            if ((expressionId == 6))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr6Get();
            }
            if ((expressionId == 7))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<UiPath.Core.UiElement>(typedDataContext.ValueType___Expr7Get, typedDataContext.ValueType___Expr7Set);
            }
            if ((expressionId == 8))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr8Get();
            }
            if ((expressionId == 9))
            {
                Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr9Get();
            }
            if ((expressionId == 10))
            {
                Download_all_work_items_Expressions_TypedDataContext3 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext3(locations, true);
                return typedDataContext.GetLocation<System.Data.DataTable>(typedDataContext.ValueType___Expr10Get, typedDataContext.ValueType___Expr10Set);
            }
            if ((expressionId == 11))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr11Get();
            }
            if ((expressionId == 12))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr12Get();
            }
            if ((expressionId == 13))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr13Get, typedDataContext.ValueType___Expr13Set);
            }
            if ((expressionId == 14))
            {
                Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(locations, true);
                return typedDataContext.ValueType___Expr14Get();
            }
            if ((expressionId == 15))
            {
                Download_all_work_items_Expressions_TypedDataContext4 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext4(locations, true);
                return typedDataContext.GetLocation<string>(typedDataContext.ValueType___Expr15Get, typedDataContext.ValueType___Expr15Set);
            }
            return null;
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public bool CanExecuteExpression(string expressionText, bool isReference, System.Collections.Generic.IList<System.Activities.LocationReference> locations, out int expressionId)
        {
            if (((isReference == false) 
                        && (string.Compare(expressionText, "System.Environment.CurrentDirectory", false) == 0)) 
                        && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
            {
                expressionId = 0;
                return true;
            }
            else
            {
                if (((isReference == false) 
                            && (string.Compare(expressionText, "new System.IO.FileInfo(System.Type.GetType(\"UiPath_VelriRen.Work_items.Down" +
                                "load_all_work_items, UiPath.VelriRen\").Assembly.Location).Directory.FullName", false) == 0)) 
                            && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                {
                    expressionId = 1;
                    return true;
                }
                else
                {
                    if (((isReference == true) 
                                && (string.Compare(expressionText, "System.Environment.CurrentDirectory", false) == 0)) 
                                && Download_all_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0))
                    {
                        expressionId = 2;
                        return true;
                    }
                    else
                    {
                        if (((isReference == false) 
                                    && (string.Compare(expressionText, "\"Start downloading work items\"", false) == 0)) 
                                    && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                        {
                            expressionId = 3;
                            return true;
                        }
                        else
                        {
                            if (((isReference == false) 
                                        && (string.Compare(expressionText, "TimeoutDesired", false) == 0)) 
                                        && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                            {
                                expressionId = 4;
                                return true;
                            }
                            else
                            {
                                if (((isReference == true) 
                                            && (string.Compare(expressionText, "Browser", false) == 0)) 
                                            && Download_all_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0))
                                {
                                    expressionId = 5;
                                    return true;
                                }
                                else
                                {
                                    if (((isReference == false) 
                                                && (string.Compare(expressionText, "Browser", false) == 0)) 
                                                && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                                    {
                                        expressionId = 6;
                                        return true;
                                    }
                                    else
                                    {
                                        if (((isReference == true) 
                                                    && (string.Compare(expressionText, "Browser", false) == 0)) 
                                                    && Download_all_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0))
                                        {
                                            expressionId = 7;
                                            return true;
                                        }
                                        else
                                        {
                                            if (((isReference == false) 
                                                        && (string.Compare(expressionText, "Convert.ToDouble(TimeoutDesired)", false) == 0)) 
                                                        && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                                            {
                                                expressionId = 8;
                                                return true;
                                            }
                                            else
                                            {
                                                if (((isReference == false) 
                                                            && (string.Compare(expressionText, "Convert.ToDouble(TimeoutDesired)", false) == 0)) 
                                                            && Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))
                                                {
                                                    expressionId = 9;
                                                    return true;
                                                }
                                                else
                                                {
                                                    if (((isReference == true) 
                                                                && (string.Compare(expressionText, "ExtractedWorkItems", false) == 0)) 
                                                                && Download_all_work_items_Expressions_TypedDataContext3.Validate(locations, true, 0))
                                                    {
                                                        expressionId = 10;
                                                        return true;
                                                    }
                                                    else
                                                    {
                                                        if (((isReference == false) 
                                                                    && (string.Compare(expressionText, "\"End downloading work items\"", false) == 0)) 
                                                                    && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                                                        {
                                                            expressionId = 11;
                                                            return true;
                                                        }
                                                        else
                                                        {
                                                            if (((isReference == false) 
                                                                        && (string.Compare(expressionText, "____currentDirectory____", false) == 0)) 
                                                                        && Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))
                                                            {
                                                                expressionId = 12;
                                                                return true;
                                                            }
                                                            else
                                                            {
                                                                if (((isReference == true) 
                                                                            && (string.Compare(expressionText, "System.Environment.CurrentDirectory", false) == 0)) 
                                                                            && Download_all_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0))
                                                                {
                                                                    expressionId = 13;
                                                                    return true;
                                                                }
                                                                else
                                                                {
                                                                    if (((isReference == false) 
                                                                                && (string.Compare(expressionText, "____currentDirectory____", false) == 0)) 
                                                                                && Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))
                                                                    {
                                                                        expressionId = 14;
                                                                        return true;
                                                                    }
                                                                    else
                                                                    {
                                                                        if (((isReference == true) 
                                                                                    && (string.Compare(expressionText, "System.Environment.CurrentDirectory", false) == 0)) 
                                                                                    && Download_all_work_items_Expressions_TypedDataContext4.Validate(locations, true, 0))
                                                                        {
                                                                            expressionId = 15;
                                                                            return true;
                                                                        }
                                                                        else
                                                                        {
                                                                            expressionId = -1;
                                                                            return false;
                                                                        }
                                                                    }
                                                                }
                                                            }
                                                        }
                                                    }
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Collections.Generic.IList<string> GetRequiredLocations(int expressionId)
        {
            System.Collections.Generic.List<string> locationNames = new System.Collections.Generic.List<string>();
            if ((expressionId == 4))
            {
                locationNames.Add("TimeoutDesired");
            }
            if ((expressionId == 5))
            {
                locationNames.Add("Browser");
            }
            if ((expressionId == 6))
            {
                locationNames.Add("Browser");
            }
            if ((expressionId == 7))
            {
                locationNames.Add("Browser");
            }
            if ((expressionId == 8))
            {
                locationNames.Add("TimeoutDesired");
            }
            if ((expressionId == 9))
            {
                locationNames.Add("TimeoutDesired");
            }
            if ((expressionId == 10))
            {
                locationNames.Add("ExtractedWorkItems");
            }
            if ((expressionId == 12))
            {
                locationNames.Add("____currentDirectory____");
            }
            if ((expressionId == 14))
            {
                locationNames.Add("____currentDirectory____");
            }
            return locationNames;
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        public System.Linq.Expressions.Expression GetExpressionTreeForExpression(int expressionId, System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences)
        {
            if ((expressionId == 0))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr0GetTree();
            }
            if ((expressionId == 1))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr1GetTree();
            }
            if ((expressionId == 2))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locationReferences);
                return typedDataContext.__Expr2GetTree();
            }
            if ((expressionId == 3))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr3GetTree();
            }
            if ((expressionId == 4))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr4GetTree();
            }
            if ((expressionId == 5))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locationReferences);
                return typedDataContext.__Expr5GetTree();
            }
            if ((expressionId == 6))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr6GetTree();
            }
            if ((expressionId == 7))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locationReferences);
                return typedDataContext.__Expr7GetTree();
            }
            if ((expressionId == 8))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr8GetTree();
            }
            if ((expressionId == 9))
            {
                Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences);
                return typedDataContext.__Expr9GetTree();
            }
            if ((expressionId == 10))
            {
                Download_all_work_items_Expressions_TypedDataContext3 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext3(locationReferences);
                return typedDataContext.__Expr10GetTree();
            }
            if ((expressionId == 11))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr11GetTree();
            }
            if ((expressionId == 12))
            {
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences);
                return typedDataContext.__Expr12GetTree();
            }
            if ((expressionId == 13))
            {
                Download_all_work_items_Expressions_TypedDataContext2 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext2(locationReferences);
                return typedDataContext.__Expr13GetTree();
            }
            if ((expressionId == 14))
            {
                Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly typedDataContext = new Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(locationReferences);
                return typedDataContext.__Expr14GetTree();
            }
            if ((expressionId == 15))
            {
                Download_all_work_items_Expressions_TypedDataContext4 typedDataContext = new Download_all_work_items_Expressions_TypedDataContext4(locationReferences);
                return typedDataContext.__Expr15GetTree();
            }
            return null;
        }
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext0 : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext0(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }
            
            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount = 0;
                return true;
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly : System.Activities.XamlIntegration.CompiledDataContext
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static object GetDataContextActivitiesHelper(System.Activities.Activity compiledRoot, bool forImplementation)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation);
            }
            
            internal static System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public virtual void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
            }

            public static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 0)))
                {
                    return false;
                }
                Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0;
                return true;
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext1 : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext0
        {
            private int locationsOffset;

            private static int expectedLocationsCount;
            
            protected int TimeoutDesired;

            public Download_all_work_items_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext1(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected System.Data.DataTable ExtractedWorkItems
            {
                get
                {
                    return ((System.Data.DataTable)(this.GetVariableValue((0 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((0 + this.locationsOffset), ((object)(value)));
                }
            }

            protected UiPath.Core.UiElement Browser
            {
                get
                {
                    return ((UiPath.Core.UiElement)(this.GetVariableValue((2 + this.locationsOffset))));
                }
                set
                {
                    this.SetVariableValue((2 + this.locationsOffset), ((object)(value)));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            protected override void GetValueTypeValues()
            {
                this.TimeoutDesired = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((1 + this.locationsOffset)));
                base.GetValueTypeValues();
            }
            
            protected override void SetValueTypeValues()
            {
                this.SetVariableValue((1 + this.locationsOffset), ((object)(this.TimeoutDesired)));
                base.SetValueTypeValues();
            }

            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 3)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 3);
                }
                Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount = 3;
                if (((string.Compare(locationReferences[(offset + 0)].Name, "ExtractedWorkItems", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((string.Compare(locationReferences[(offset + 2)].Name, "Browser", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(UiPath.Core.UiElement))))
                {
                    return false;
                }
                if (((string.Compare(locationReferences[(offset + 1)].Name, "TimeoutDesired", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext0.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly
        {
            private int locationsOffset;

            private static int expectedLocationsCount;
            
            protected int TimeoutDesired;

            public Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected System.Data.DataTable ExtractedWorkItems
            {
                get
                {
                    return ((System.Data.DataTable)(this.GetVariableValue((0 + this.locationsOffset))));
                }
            }

            protected UiPath.Core.UiElement Browser
            {
                get
                {
                    return ((UiPath.Core.UiElement)(this.GetVariableValue((2 + this.locationsOffset))));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            protected override void GetValueTypeValues()
            {
                this.TimeoutDesired = Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.GetVariableValue((1 + this.locationsOffset)));
                base.GetValueTypeValues();
            }
            
            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 3)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 3);
                }
                Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3;
                if (((string.Compare(locationReferences[(offset + 0)].Name, "ExtractedWorkItems", false) != 0) 
                            || (locationReferences[(offset + 0)].Type != typeof(System.Data.DataTable))))
                {
                    return false;
                }
                if (((string.Compare(locationReferences[(offset + 2)].Name, "Browser", false) != 0) 
                            || (locationReferences[(offset + 2)].Type != typeof(UiPath.Core.UiElement))))
                {
                    return false;
                }
                if (((string.Compare(locationReferences[(offset + 1)].Name, "TimeoutDesired", false) != 0) 
                            || (locationReferences[(offset + 1)].Type != typeof(int))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext2 : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext1
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext2(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected string ____currentDirectory____
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.GetVariableValue((3 + this.locationsOffset)));
                }
                set
                {
                    this.SetVariableValue((3 + this.locationsOffset), ((object)(value)));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            internal System.Linq.Expressions.Expression __Expr2GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => System.Environment.CurrentDirectory);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr2Get()
            {
                return System.Environment.CurrentDirectory;
            }

            public string ValueType___Expr2Get()
            {
                this.GetValueTypeValues();
                return this.__Expr2Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr2Set(string value)
            {
                System.Environment.CurrentDirectory = value;
            }

            public void ValueType___Expr2Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr2Set(value);
                this.SetValueTypeValues();
            }
            
            internal System.Linq.Expressions.Expression __Expr5GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<UiPath.Core.UiElement>> expressionTreeExpression = (() => this.Browser);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public UiPath.Core.UiElement __Expr5Get()
            {
                return this.Browser;
            }

            public UiPath.Core.UiElement ValueType___Expr5Get()
            {
                this.GetValueTypeValues();
                return this.__Expr5Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr5Set(UiPath.Core.UiElement value)
            {
                this.Browser = value;
            }

            public void ValueType___Expr5Set(UiPath.Core.UiElement value)
            {
                this.GetValueTypeValues();
                this.__Expr5Set(value);
                this.SetValueTypeValues();
            }

            internal System.Linq.Expressions.Expression __Expr7GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<UiPath.Core.UiElement>> expressionTreeExpression = (() => this.Browser);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public UiPath.Core.UiElement __Expr7Get()
            {
                return this.Browser;
            }

            public UiPath.Core.UiElement ValueType___Expr7Get()
            {
                this.GetValueTypeValues();
                return this.__Expr7Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr7Set(UiPath.Core.UiElement value)
            {
                this.Browser = value;
            }

            public void ValueType___Expr7Set(UiPath.Core.UiElement value)
            {
                this.GetValueTypeValues();
                this.__Expr7Set(value);
                this.SetValueTypeValues();
            }
            
            internal System.Linq.Expressions.Expression __Expr13GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => System.Environment.CurrentDirectory);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr13Get()
            {
                return System.Environment.CurrentDirectory;
            }

            public string ValueType___Expr13Get()
            {
                this.GetValueTypeValues();
                return this.__Expr13Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr13Set(string value)
            {
                System.Environment.CurrentDirectory = value;
            }

            public void ValueType___Expr13Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr13Set(value);
                this.SetValueTypeValues();
            }

            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 4);
                }
                Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount = 4;
                if (((string.Compare(locationReferences[(offset + 3)].Name, "____currentDirectory____", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext1.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected string ____currentDirectory____
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.GetVariableValue((3 + this.locationsOffset)));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            internal System.Linq.Expressions.Expression __Expr0GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => System.Environment.CurrentDirectory);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr0Get()
            {
                return System.Environment.CurrentDirectory;
            }

            public string ValueType___Expr0Get()
            {
                this.GetValueTypeValues();
                return this.__Expr0Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr1GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => new System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Work_items.Download_all_work_items, UiPath.ACME_" +
                                "ObjectRepository").Assembly.Location).Directory.FullName);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr1Get()
            {
                return new System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Work_items.Download_all_work_items, UiPath.VelriRen").Assembly.Location).Directory.FullName;
            }

            public string ValueType___Expr1Get()
            {
                this.GetValueTypeValues();
                return this.__Expr1Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr3GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> expressionTreeExpression = (() => ((object)("Start downloading work items")));
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public object __Expr3Get()
            {
                return ((object)("Start downloading work items"));
            }

            public object ValueType___Expr3Get()
            {
                this.GetValueTypeValues();
                return this.__Expr3Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr4GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<int>> expressionTreeExpression = (() => this.TimeoutDesired);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public int __Expr4Get()
            {
                return this.TimeoutDesired;
            }

            public int ValueType___Expr4Get()
            {
                this.GetValueTypeValues();
                return this.__Expr4Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr6GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<UiPath.Core.UiElement>> expressionTreeExpression = (() => this.Browser);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public UiPath.Core.UiElement __Expr6Get()
            {
                return this.Browser;
            }

            public UiPath.Core.UiElement ValueType___Expr6Get()
            {
                this.GetValueTypeValues();
                return this.__Expr6Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr8GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<double>> expressionTreeExpression = (() => System.Convert.ToDouble(this.TimeoutDesired));
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public double __Expr8Get()
            {
                return System.Convert.ToDouble(this.TimeoutDesired);
            }

            public double ValueType___Expr8Get()
            {
                this.GetValueTypeValues();
                return this.__Expr8Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr11GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<object>> expressionTreeExpression = (() => ((object)("End downloading work items")));
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public object __Expr11Get()
            {
                return ((object)("End downloading work items"));
            }

            public object ValueType___Expr11Get()
            {
                this.GetValueTypeValues();
                return this.__Expr11Get();
            }
            
            internal System.Linq.Expressions.Expression __Expr12GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => this.____currentDirectory____);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr12Get()
            {
                return this.____currentDirectory____;
            }

            public string ValueType___Expr12Get()
            {
                this.GetValueTypeValues();
                return this.__Expr12Get();
            }
            
            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 4);
                }
                Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4;
                if (((string.Compare(locationReferences[(offset + 3)].Name, "____currentDirectory____", false) != 0) 
                            || (locationReferences[(offset + 3)].Type != typeof(string))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext3 : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext3.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext3.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext3(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected object WSSessionData
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
                set
                {
                    this.SetVariableValue((4 + this.locationsOffset), value);
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            internal System.Linq.Expressions.Expression __Expr10GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<System.Data.DataTable>> expressionTreeExpression = (() => this.ExtractedWorkItems);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public System.Data.DataTable __Expr10Get()
            {
                return this.ExtractedWorkItems;
            }

            public System.Data.DataTable ValueType___Expr10Get()
            {
                this.GetValueTypeValues();
                return this.__Expr10Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr10Set(System.Data.DataTable value)
            {
                this.ExtractedWorkItems = value;
            }

            public void ValueType___Expr10Set(System.Data.DataTable value)
            {
                this.GetValueTypeValues();
                this.__Expr10Set(value);
                this.SetValueTypeValues();
            }

            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 5);
                }
                Download_all_work_items_Expressions_TypedDataContext3.expectedLocationsCount = 5;
                if (((string.Compare(locationReferences[(offset + 4)].Name, "WSSessionData", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            protected object WSSessionData
            {
                get
                {
                    return this.GetVariableValue((4 + this.locationsOffset));
                }
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            internal System.Linq.Expressions.Expression __Expr9GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<double>> expressionTreeExpression = (() => System.Convert.ToDouble(this.TimeoutDesired));
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public double __Expr9Get()
            {
                return System.Convert.ToDouble(this.TimeoutDesired);
            }

            public double ValueType___Expr9Get()
            {
                this.GetValueTypeValues();
                return this.__Expr9Get();
            }
            
            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 5)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 5);
                }
                Download_all_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 5;
                if (((string.Compare(locationReferences[(offset + 4)].Name, "WSSessionData", false) != 0) 
                            || (locationReferences[(offset + 4)].Type != typeof(object))))
                {
                    return false;
                }
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext4 : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext4.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext4.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext4(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }

            internal System.Linq.Expressions.Expression __Expr15GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => System.Environment.CurrentDirectory);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr15Get()
            {
                return System.Environment.CurrentDirectory;
            }

            public string ValueType___Expr15Get()
            {
                this.GetValueTypeValues();
                return this.__Expr15Get();
            }

            [System.Diagnostics.DebuggerHidden()]
            public void __Expr15Set(string value)
            {
                System.Environment.CurrentDirectory = value;
            }

            public void ValueType___Expr15Set(string value)
            {
                this.GetValueTypeValues();
                this.__Expr15Set(value);
                this.SetValueTypeValues();
            }
            
            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 4);
                }
                Download_all_work_items_Expressions_TypedDataContext4.expectedLocationsCount = 4;
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2.Validate(locationReferences, false, offset);
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
        private class Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly : Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly
        {
            private int locationsOffset;

            private static int expectedLocationsCount;

            public Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locations, System.Activities.ActivityContext activityContext, bool computelocationsOffset) :
                    base(locations, activityContext, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount));
                }
            }
            
            public Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.Location> locations, bool computelocationsOffset) :
                    base(locations, false)
            {
                if (computelocationsOffset)
                {
                    this.SetLocationsOffset((locations.Count - Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount));
                }
            }

            public Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences) :
                    base(locationReferences)
            {
            }

            internal static new System.Activities.XamlIntegration.CompiledDataContext[] GetCompiledDataContextCacheHelper(object dataContextActivities, System.Activities.ActivityContext activityContext, System.Activities.Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
            {
                return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount);
            }

            public override void SetLocationsOffset(int locationsOffsetValue)
            {
                this.locationsOffset = locationsOffsetValue;
                base.SetLocationsOffset(this.locationsOffset);
            }
            
            internal System.Linq.Expressions.Expression __Expr14GetTree()
            {
                System.Linq.Expressions.Expression<System.Func<string>> expressionTreeExpression = (() => this.____currentDirectory____);
                return this.RewriteExpressionTree(expressionTreeExpression);
            }
            
            [System.Diagnostics.DebuggerHidden()]
            public string __Expr14Get()
            {
                return this.____currentDirectory____;
            }

            public string ValueType___Expr14Get()
            {
                this.GetValueTypeValues();
                return this.__Expr14Get();
            }
            
            public new static bool Validate(System.Collections.Generic.IList<System.Activities.LocationReference> locationReferences, bool validateLocationCount, int offset)
            {
                if ((validateLocationCount && (locationReferences.Count < 4)))
                {
                    return false;
                }
                if ((validateLocationCount == true))
                {
                    offset = (locationReferences.Count - 4);
                }
                Download_all_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 4;
                return Download_all_work_items_Expressions.Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset);
            }
        }
    }
}

#pragma warning restore 1591
