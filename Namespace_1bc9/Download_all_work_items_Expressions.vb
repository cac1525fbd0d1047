' Evaluates the nine expressions of one workflow as ordinary VB code, matched by their exact text,
' result type and variable layout. CanExecuteExpression picks an id by running a Validate chain
' that checks the names and types of the trailing variables in scope and records, in a shared
' field per class, how many variables each context class expects. The InvokeExpression overloads
' then build or reuse a typed data context whose constructor turns that count into an offset into
' the location list. Two parallel chains of context classes exist: writable ones that return
' assignable locations, and _ForReadOnly twins that return values, each level adding variables and
' pushing one offset down through SetLocationsOffset. The Integer TimeoutDesired is copied into a
' field before every evaluation and, in the writable chain, copied back after every assignment.
#Disable Warning

Imports System.Reflection
Imports System.Runtime.CompilerServices

''' <summary>
''' Evaluates the nine expressions of the work item download workflow by number.
''' CanExecuteExpression maps an expression's text, result type and reference kind to an id from 0
''' to 8. Both InvokeExpression overloads and GetExpressionTreeForExpression dispatch on these ids,
''' so an id must mean the same expression in all of them.
''' </summary>
Public Class Download_all_work_items_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Every cached data context lookup and every returned location is keyed to rootActivity. A
    ''' Nothing root is therefore rejected here instead of failing later inside an evaluation.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        If ((rootActivity Is Nothing)) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Set once by the constructor and never reassigned here. It is passed to both framework
    ''' lookups and to GetLocation, so every cache entry and location this class produces is tied to
    ''' this one activity.
    ''' </summary>
    Private rootActivity As System.Activities.Activity

    ''' <summary>
    ''' Held as Object because its only use is to be passed back into GetCompiledDataContextCache.
    ''' Stays Nothing until the context-based InvokeExpression overload first runs; the
    ''' Location-list overload and GetExpressionTreeForExpression never read it.
    ''' </summary>
    Private dataContextActivities As Object

    ''' <summary>
    ''' Always True in this class, and passed unchanged to both GetDataContextActivities and
    ''' GetCompiledDataContextCache, so the two lookups always run with the same setting.
    ''' </summary>
    Private forImplementation As Boolean = true

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' Resolved on first evaluation and then reused, since it depends only on the root
        ' activity, which does not change after construction.
        If (Me.dataContextActivities Is Nothing) Then
            ' Every GetDataContextActivitiesHelper in this class wraps the same framework call, so
            ' it makes no difference to the result that the TypedDataContext0_ForReadOnly copy is
            ' the one used here.
            Me.dataContextActivities = Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' The cache array has four slots shared by all ids, one per data context class. Slot 0
            ' holds TypedDataContext1_ForReadOnly (ids 0, 1, 3, 5, 8), slot 1 holds
            ' TypedDataContext1 (ids 2, 4), slot 2 holds TypedDataContext2_ForReadOnly (id 6) and
            ' slot 3 holds TypedDataContext2 (id 7). The count of 4 must equal the highest slot
            ' plus one. A slot must only ever hold its one class, or the CType casts below fail.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
            ' A context is built once per slot and then reused, so later evaluations in the same
            ' scope skip the offset computation.
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            ' ValueType___Expr0Get refreshes TimeoutDesired before returning the start message, so
            ' even a context reused from slot 0 reads the variable's present value and not the one
            ' seen when it was built.
            Return CType(compiledDataContexts(0),Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                ' Shares slot 0 with ids 0, 3, 5 and 8. Whichever of them runs first in a scope
                ' builds the context, and the others reuse it together with the offset fixed at
                ' that time.
                Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                ' The Integer read from location 1 + offset during this call, boxed to Object by
                ' the function's return type. An unset location gives 0.
                Return CType(compiledDataContexts(0),Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    ' The writable chain's helper shadows the read-only one but has an identical
                    ' body. Both forward the same five arguments to GetCompiledDataContextCache,
                    ' so ids of either chain see the same cache for a scope.
                    Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                    If (compiledDataContexts(1) Is Nothing) Then
                        ' Built with computelocationsOffset True, so the offset is locations.Count
                        ' minus the 3 that TypedDataContext1.Validate recorded. With five
                        ' references it is 2, and Browser sits at index 4.
                        compiledDataContexts(1) = New Download_all_work_items_Expressions_TypedDataContext1(locations, activityContext, true)
                    End If
                    ' The getter and setter delegates below are bound to this cached instance, so
                    ' the returned location reads and writes Browser through the offset fixed when
                    ' the instance was built.
                    Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = CType(compiledDataContexts(1),Download_all_work_items_Expressions_TypedDataContext1)
                    ' Ids 2, 4 and 7 are reference expressions. Instead of a value they return a
                    ' location with a getter and a setter, through which the workflow variable can
                    ' be assigned.
                    Return expressionDataContext.GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf expressionDataContext.ValueType___Expr2Get, AddressOf expressionDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
                Else
                    If (expressionId = 3) Then
                        Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                        If (compiledDataContexts(0) Is Nothing) Then
                            compiledDataContexts(0) = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                        End If
                        ' The value form of Browser. It returns the UiElement itself through a
                        ' read-only context, not an assignable location as ids 2 and 4 do.
                        Return CType(compiledDataContexts(0),Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            ' Shares slot 1 with id 2, so both reference forms of Browser reuse
                            ' one writable context within a scope.
                            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                            If (compiledDataContexts(1) Is Nothing) Then
                                compiledDataContexts(1) = New Download_all_work_items_Expressions_TypedDataContext1(locations, activityContext, true)
                            End If
                            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = CType(compiledDataContexts(1),Download_all_work_items_Expressions_TypedDataContext1)
                            ' Same call as for id 2, but with id 4's own getter and setter, which
                            ' also end at the Browser property at 2 + offset.
                            Return expressionDataContext.GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf expressionDataContext.ValueType___Expr4Get, AddressOf expressionDataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
                        Else
                            If (expressionId = 5) Then
                                Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                If (compiledDataContexts(0) Is Nothing) Then
                                    compiledDataContexts(0) = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                End If
                                ' Returns the refreshed TimeoutDesired converted to Double and
                                ' boxed. For example, 30 becomes 30.0.
                                Return CType(compiledDataContexts(0),Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    ' Slot 2 serves the four-variable read-only layout. Its
                                    ' constructor subtracts 4, not 3, from the count, so with four
                                    ' references the offset is 0 and WSSessionData is at index 3.
                                    Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                    If (compiledDataContexts(2) Is Nothing) Then
                                        compiledDataContexts(2) = New Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    ' The value comes from the inherited GetValueTypeValues, which
                                    ' reads TimeoutDesired at 1 + offset using the offset this
                                    ' class pushed down.
                                    Return CType(compiledDataContexts(2),Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        ' Slot 3 holds the writable four-variable context. It is
                                        ' the only cached context that exposes a setter for
                                        ' ExtractedWorkItems.
                                        Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                        If (compiledDataContexts(3) Is Nothing) Then
                                            compiledDataContexts(3) = New Download_all_work_items_Expressions_TypedDataContext2(locations, activityContext, true)
                                        End If
                                        Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext2 = CType(compiledDataContexts(3),Download_all_work_items_Expressions_TypedDataContext2)
                                        ' The location is typed DataTable, which matches the type
                                        ' Validate required at offset + 0. Assigning through it
                                        ' runs ValueType___Expr7Set, which also writes
                                        ' TimeoutDesired back.
                                        Return expressionDataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf expressionDataContext.ValueType___Expr7Get, AddressOf expressionDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                                            If (compiledDataContexts(0) Is Nothing) Then
                                                compiledDataContexts(0) = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                            End If
                                            ' The closing message uses the same slot 0 context as
                                            ' ids 0, 1, 3 and 5, so a scope that already evaluated
                                            ' any of them reuses that context.
                                            Return CType(compiledDataContexts(0),Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr8Get
                                        Else
                                            ' Ids outside 0 to 8 give Nothing instead of an error.
                                            Return Nothing
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives live Location objects and no activity context, so nothing is
        ' cached. A fresh context is built on each call and dropped after it, and the offset is
        ' recomputed every time.
        If (expressionId = 0) Then
            ' The offset is locations.Count minus the shared expected count of
            ' TypedDataContext1_ForReadOnly: 3 once its Validate has run, and 0 before that. The
            ' list must end with the three variables in the order Validate checked.
            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return expressionDataContext.ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return expressionDataContext.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = New Download_all_work_items_Expressions_TypedDataContext1(locations, true)
                    ' This GetLocation form takes only the two delegates. Because each delegate
                    ' holds its target instance, the short-lived context stays reachable for as
                    ' long as the returned location keeps them.
                    Return expressionDataContext.GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf expressionDataContext.ValueType___Expr2Get, AddressOf expressionDataContext.ValueType___Expr2Set)
                Else
                    If (expressionId = 3) Then
                        Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                        Return expressionDataContext.ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = New Download_all_work_items_Expressions_TypedDataContext1(locations, true)
                            Return expressionDataContext.GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf expressionDataContext.ValueType___Expr4Get, AddressOf expressionDataContext.ValueType___Expr4Set)
                        Else
                            If (expressionId = 5) Then
                                Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                Return expressionDataContext.ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    ' A new four-variable read-only context for each call. Its
                                    ' expected count is 4, so four locations give offset 0 and six
                                    ' give 2.
                                    Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    Return expressionDataContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext2 = New Download_all_work_items_Expressions_TypedDataContext2(locations, true)
                                        ' Writes through this location reach ExtractedWorkItems at
                                        ' offset + 0 and also store TimeoutDesired back at offset
                                        ' + 1, in the order set by ValueType___Expr7Set.
                                        Return expressionDataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf expressionDataContext.ValueType___Expr7Get, AddressOf expressionDataContext.ValueType___Expr7Set)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                            Return expressionDataContext.ValueType___Expr8Get
                                        Else
                                            Return Nothing
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' expressionId is written through ByRef on every path: 0 to 8 with True, or -1 with False. The
    ''' other members of this class dispatch on exactly these ids.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Each branch matches the exact expression text, the requested result type and whether a
        ' reference is wanted. It then checks that the variables in scope have the expected names,
        ' types and order. Any change in the text, even spacing or quoting, matches no branch and
        ' gives -1 and false. The first matching branch wins.
        If ((Not (isReference)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Start downloading work items""")  _
                    AndAlso Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
            ' The text is a plain literal, but Validate still runs. The start message therefore
            ' matches only where the scope ends with ExtractedWorkItems, TimeoutDesired and
            ' Browser.
            expressionId = 0
            Return true
        Else
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Integer))  _
                        AndAlso ((expressionText = "TimeoutDesired")  _
                        AndAlso Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
                ' The requested type must be exactly Integer. A request for Object or Long with
                ' the same text reaches no branch and gives -1.
                expressionId = 1
                Return true
            Else
                If ((isReference  _
                            AndAlso ((type Is GetType(Global.UiPath.Core.UiElement))  _
                            AndAlso ((expressionText = "Browser")  _
                            AndAlso Download_all_work_items_Expressions_TypedDataContext1.Validate(locations, true, 0))))) Then
                    ' The reference form of Browser, for places where the expression is a target
                    ' of assignment. It is checked against the writable context's Validate, which
                    ' has the same three-variable rule as the read-only one.
                    expressionId = 2
                    Return true
                Else
                    If ((Not (isReference)  _
                                AndAlso ((type Is GetType(Global.UiPath.Core.UiElement))  _
                                AndAlso ((expressionText = "Browser")  _
                                AndAlso Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
                        ' The value form of Browser, matched only when no reference is requested,
                        ' and checked through the read-only context.
                        expressionId = 3
                        Return true
                    Else
                        If ((isReference  _
                                    AndAlso ((type Is GetType(Global.UiPath.Core.UiElement))  _
                                    AndAlso ((expressionText = "Browser")  _
                                    AndAlso Download_all_work_items_Expressions_TypedDataContext1.Validate(locations, true, 0))))) Then
                            expressionId = 4
                            Return true
                        Else
                            ' Ids 5 and 6 share their text and differ only in scope. Id 5 expects
                            ' the last three variables to be ExtractedWorkItems, TimeoutDesired
                            ' and Browser. Id 6 expects a fourth, WSSessionData, after them. With
                            ' four variables in that order, id 5's check uses offset 4 - 3 = 1 and
                            ' finds TimeoutDesired where ExtractedWorkItems should be, so it fails
                            ' and evaluation reaches id 6.
                            If ((Not (isReference)  _
                                        AndAlso ((type Is GetType(Double))  _
                                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                                        AndAlso Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
                                ' With exactly three references, Validate takes offset 0 and
                                ' checks indexes 0, 2 and 1 in that order. That layout matches
                                ' here, not at id 6.
                                expressionId = 5
                                Return true
                            Else
                                If ((Not (isReference)  _
                                            AndAlso ((type Is GetType(Double))  _
                                            AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                                            AndAlso Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))))) Then
                                    ' Reached only after id 5's check has failed. With four
                                    ' references, Validate takes offset 0, checks WSSessionData at
                                    ' index 3 first, and then hands offset 0 to the three-variable
                                    ' check.
                                    expressionId = 6
                                    Return true
                                Else
                                    ' The extracted table is matched only as a reference and only
                                    ' in the scope that also holds WSSessionData, so the table
                                    ' variable can be assigned.
                                    If ((isReference  _
                                                AndAlso ((type Is GetType(Global.System.Data.DataTable))  _
                                                AndAlso ((expressionText = "ExtractedWorkItems")  _
                                                AndAlso Download_all_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0))))) Then
                                        ' A value request for "ExtractedWorkItems" as DataTable
                                        ' finds no branch at all, so it ends with -1 and False.
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((Not (isReference)  _
                                                    AndAlso ((type Is GetType(Object))  _
                                                    AndAlso ((expressionText = """End downloading work items""")  _
                                                    AndAlso Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
                                            ' The closing message is validated against the same
                                            ' three-variable layout as the start message, id 0.
                                            expressionId = 8
                                            Return true
                                        Else
                                            ' -1 is never one of the valid ids 0 to 8.
                                            expressionId = -1
                                            Return false
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
        Throw New System.NotImplementedException
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Returns a new, empty list for every id, including ids outside 0 to 8, so no variable
        ' names are reported as required by any expression.
        Return New Global.System.Collections.Generic.List(Of String)()
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Trees are built with the constructor that takes only location references, which computes
        ' no offset.
        If (expressionId = 0) Then
            ' These contexts are never stored. Each call builds one whose locationsOffset keeps
            ' its default of 0, because this constructor never calls SetLocationsOffset.
            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
            Return expressionDataContext.__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                Return expressionDataContext.__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    ' Id 2's tree reads Browser through the writable context's getter. Id 4 below
                    ' builds the same tree.
                    Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = New Download_all_work_items_Expressions_TypedDataContext1(locationReferences)
                    Return expressionDataContext.__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                        Return expressionDataContext.__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1 = New Download_all_work_items_Expressions_TypedDataContext1(locationReferences)
                            Return expressionDataContext.__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                                Return expressionDataContext.__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    ' Id 6 needs the four-variable read-only context, and its tree
                                    ' reads the TimeoutDesired field that is declared one level
                                    ' up.
                                    Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                    Return expressionDataContext.__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        ' Only the writable four-variable context is used for id
                                        ' 7's tree. That tree calls the ExtractedWorkItems getter
                                        ' found on TypedDataContext1.
                                        Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext2 = New Download_all_work_items_Expressions_TypedDataContext2(locationReferences)
                                        Return expressionDataContext.__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Dim expressionDataContext As Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly = New Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                                            Return expressionDataContext.__Expr8GetTree
                                        Else
                                            ' Ids outside 0 to 8 give no tree.
                                            Return Nothing
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Root of the writable chain. It declares no workflow variables; it holds this level's offset
    ''' and the zero expected count, and it forwards the two framework lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Private to this level, so each derived class keeps its own field of the same name.
        ''' SetLocationsOffset is the only writer.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by every instance of this class in every scope. Validate writes it and the
        ''' constructors read it, so the two must agree on one layout.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' At this level Validate sets expectedLocationsCount to 0, so the offset would be the
        ''' whole count. Derived classes pass false so this never applies to them.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule as the constructor above, for live Location objects with no activity
        ''' context. It is used by the Location-list InvokeExpression overload through the derived
        ''' constructors.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Used only for expression trees. It computes no offset, so locationsOffset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            ' Adds no logic of its own: the result is exactly what GetDataContextActivities
            ' returns for compiledRoot with the given flag.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' End of the writable SetLocationsOffset chain. Each derived override stores its value
            ' and then calls MyBase, so this level receives the same number they stored.
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' validateLocationCount false means the caller has already fixed the offset. This level
        ''' declares no variables, so it only records that it expects none.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Requiring at least zero references is met by any list. With validateLocationCount
            ' False, AndAlso never reads Count, so this level touches no list members.
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' The offset argument is not used here, since this level has no variables to index.
            ' Zero means a constructor with computelocationsOffset True would use the whole count
            ' as the offset.
            Download_all_work_items_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class

    ''' <summary>
    ''' Root of the read-only chain, mirroring TypedDataContext0 member for member. The root class
    ''' calls its GetDataContextActivitiesHelper to fill dataContextActivities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Receives the offset from TypedDataContext1_ForReadOnly's override, so both levels hold
        ''' the same value.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Separate from TypedDataContext0's field of the same name. Only this class's Validate
        ''' sets it, always to 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Within this class only TypedDataContext1_ForReadOnly calls it, and always with False, so
        ''' the offset reaches this level later through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Location-list form reached from the derived constructors with False. MyBase.New receives
        ''' the list unchanged.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor. Leaves locationsOffset at its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Last stop of the read-only SetLocationsOffset chain. It stores the value without
            ' passing it further down.
            Me.locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Same zero-variable check as TypedDataContext0.Validate. It is reached from
            ' TypedDataContext1_ForReadOnly.Validate with the count test off and the offset
            ' already chosen.
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class

    ''' <summary>
    ''' Writable level for the three variables that every layout shares. Browser and
    ''' ExtractedWorkItems read and write their locations on each access, while the Integer
    ''' TimeoutDesired is copied in before and out after each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext1
        Inherits Download_all_work_items_Expressions_TypedDataContext0

        ''' <summary>
        ''' This level's copy of the offset. Both properties, GetValueTypeValues and
        ''' SetValueTypeValues index from it.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 3 by Validate, including when Validate is reached from TypedDataContext2 with the
        ''' count test skipped.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' TimeoutDesired is a field rather than a property because Integer is a value type. The
        ''' field holds a copy that GetValueTypeValues refreshes from location 1 before each
        ''' evaluation and SetValueTypeValues writes back after each assignment.
        ''' </summary>
        Protected TimeoutDesired As Integer

        ''' <summary>
        ''' The offset is the number of locations in scope before this class's variables:
        ''' locations.Count minus expectedLocationsCount. expectedLocationsCount is a shared field
        ''' set only by Validate, so Validate for this class must run before a context is built with
        ''' computelocationsOffset true. Until then the field is 0 and the offset equals the whole
        ''' count.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passing false keeps the base from computing an offset with its own expected count.
            ' The single offset computed here reaches every level through the SetLocationsOffset
            ' override.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same rule for live Location lists. For example, three locations and an expected count of
        ''' 3 give offset 0, so ExtractedWorkItems is read at index 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor; the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Reads and writes go straight to the location at offset + 0, and no copy is kept.
        ''' Relative to the offset the layout is 0 ExtractedWorkItems, 1 TimeoutDesired, 2 Browser,
        ''' and 3 WSSessionData in TypedDataContext2. Example: with five locations in scope and
        ''' three expected, the offset is 2 and Browser is read from index 4.
        ''' </summary>
        Protected Property ExtractedWorkItems As Global.System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((0 _
                            + Me.locationsOffset)),Global.System.Data.DataTable)
            End Get
            Set
                ' Assignment goes to location 0 + offset, the slot that Validate checked was
                ' declared as DataTable.
                Me.SetVariableValue((0 _
                                + (Me.locationsOffset)), value)
            End Set
        End Property

        Protected Property Browser As Global.UiPath.Core.UiElement
            Get
                ' CType to UiElement. A location holding Nothing returns Nothing rather than
                ' throwing.
                Return CType(Me.GetVariableValue((2 _
                            + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
            Set
                ' Used by the setter delegates of ids 2 and 4, which reach it through __Expr2Set
                ' and __Expr4Set.
                Me.SetVariableValue((2 _
                                + (Me.locationsOffset)), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Shadows the base helper with an identical body, so naming this class reaches the
            ' same framework cache call.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each class in the chain has its own private locationsOffset, so the value is stored here
        ''' and then passed down. The properties at every level must index with the same offset, or
        ''' they read another variable's slot.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' MyBase is called after storing the value. On a TypedDataContext2 instance the one
            ' value passes through three overrides: 2, then 1, then 0.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The getter is found by the name "get_Browser". Renaming the Browser property without
        ''' changing this string makes GetMethod return Nothing, and the tree cannot be built.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext1)),GetType(Download_all_work_items_Expressions_TypedDataContext1).GetMethod("get_Browser", (BindingFlags.NonPublic Or (BindingFlags.Public Or BindingFlags.Instance)), Nothing, New Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As Global.UiPath.Core.UiElement
            ' Reads through the property, so the value comes from location 2 + offset at the
            ' moment of the call and is not held in a field.
            Return Me.Browser
        End Function

        Public Function ValueType___Expr2Get(  ) As Global.UiPath.Core.UiElement
            ' Refreshes TimeoutDesired first so every entry point sees the current value, even
            ' though this expression reads only Browser.
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As Global.UiPath.Core.UiElement)
            ' Stores the new element at 2 + offset through the property setter.
            Me.Browser = value
        End Sub

        ''' <summary>
        ''' The order is read, assign, write back. Writing back stores TimeoutDesired into location
        ''' 1. It was just read, so the value is unchanged; without the read, a stale or zero copy
        ''' would be stored over the variable.
        ''' </summary>
        Public Sub ValueType___Expr2Set( ByVal value As Global.UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Builds the same tree as __Expr2GetTree: a lambda with no parameters that calls
            ' get_Browser on this instance.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext1)),GetType(Download_all_work_items_Expressions_TypedDataContext1).GetMethod("get_Browser", (BindingFlags.NonPublic Or (BindingFlags.Public Or BindingFlags.Instance)), Nothing, New Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Global.UiPath.Core.UiElement
            Return Me.Browser
        End Function

        Public Function ValueType___Expr4Get(  ) As Global.UiPath.Core.UiElement
            ' Same order as for id 2: TimeoutDesired is refreshed first, then Browser is read.
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As Global.UiPath.Core.UiElement)
            Me.Browser = value
        End Sub

        Public Sub ValueType___Expr4Set( ByVal value As Global.UiPath.Core.UiElement)
            ' Same read, assign and write-back order as ValueType___Expr2Set, so TimeoutDesired is
            ' stored back unchanged.
            Me.GetValueTypeValues
            Me.__Expr4Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Reads location 1 + offset with a CType to Integer. The base call then refreshes any
        ''' value type copies kept by the base levels.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' CType of Nothing to Integer gives 0, so an unset location yields a TimeoutDesired of
            ' 0. A stored 45 yields 45.
            Me.TimeoutDesired = CType(Me.GetVariableValue((1 _
                            + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' The reverse of GetValueTypeValues: the field is stored, boxed, at 1 + offset, and then
        ''' the base levels store theirs. TypedDataContext1_ForReadOnly has no such override.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue((1 _
                            + (Me.locationsOffset)), Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Checks that the last three location references are ExtractedWorkItems as DataTable,
        ''' TimeoutDesired as Integer and Browser as UiElement, in that order. Types are compared by
        ''' identity, so a derived type or another numeric type fails. Fewer than three references
        ''' return false before any indexing, which keeps the checks below in range.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                ' The variables must be the last three in scope. With five references the offset
                ' is 2 and the checks cover indexes 2, 3 and 4.
                offset = (locationReferences.Count - 3)
            End If
            ' Recorded even if a later check fails. Constructors of this class use it to compute
            ' their offset.
            Download_all_work_items_Expressions_TypedDataContext1.expectedLocationsCount = 3
            ' The checks run in the order 0, 2, 1. The first mismatch returns False and skips the
            ' rest, so the order only decides which mismatch is seen first.
            If (((locationReferences(offset).Name <> "ExtractedWorkItems")  _
                        OrElse (locationReferences(offset).Type IsNot GetType(Global.System.Data.DataTable)))) Then
                Return false
            End If
            If (((locationReferences((offset + 2)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.UiPath.Core.UiElement)))) Then
                Return false
            End If
            If (((locationReferences((offset + 1)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Integer)))) Then
                Return false
            End If
            ' Passing false makes the base level reuse this offset instead of recomputing it from
            ' the count.
            Return Download_all_work_items_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read only twin of TypedDataContext1 for value expressions. Its properties have no setters,
    ''' so expressions evaluated through it cannot change the workflow variables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly
        Inherits Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' This level's offset. It is set by the override below and used by both properties and by
        ''' GetValueTypeValues.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Separate from TypedDataContext1's field of the same name. This class's Validate sets it
        ''' to 3 independently.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Same value type copy as in TypedDataContext1, but here it is refreshed and never written
        ''' back.
        ''' </summary>
        Protected TimeoutDesired As Integer

        ''' <summary>
        ''' Passes False so the base computes nothing, and then subtracts this class's expected
        ''' count of 3 once, here.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Location-list form used by the second InvokeExpression overload. For example, four
        ''' locations with an expected count of 3 give offset 1.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor; the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property ExtractedWorkItems As Global.System.Data.DataTable
            Get
                ' Reads location 0 + offset and casts it to DataTable, the type Validate required
                ' at that index.
                Return CType(Me.GetVariableValue((0 _
                            + Me.locationsOffset)),Global.System.Data.DataTable)
            End Get
        End Property

        Protected ReadOnly Property Browser As Global.UiPath.Core.UiElement
            Get
                ' Source for id 3's value. A location holding Nothing returns Nothing.
                Return CType(Me.GetVariableValue((2 _
                            + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Stores the value first and then passes it down, so the read-only base ends up with
            ' the same offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' A constant string converted to Object. The lambda takes no parameters and reads no
            ' variables.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Start downloading work items",GetType(String)),GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Object
            ' Must stay identical to the constant in __Expr0GetTree, or the tree and the direct
            ' evaluation of id 0 give different text.
            Return "Start downloading work items"
        End Function

        Public Function ValueType___Expr0Get(  ) As Object
            ' Refreshes TimeoutDesired even though the message does not use it, so evaluating id 0
            ' still reads location 1 + offset.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function

        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' The tree reads the TimeoutDesired field, not a property. The field is found by name,
            ' with NonPublic included because it is Protected, so renaming the field breaks this
            ' lookup.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly)),GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic  _
                                    Or (BindingFlags.Public Or BindingFlags.Instance)))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Integer
            ' Returns the copy last stored by GetValueTypeValues, or 0 if no refresh has run on
            ' this instance.
            Return Me.TimeoutDesired
        End Function

        Public Function ValueType___Expr1Get(  ) As Integer
            ' The refresh here is what makes id 1 see the variable's current value on a reused,
            ' cached context.
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' Same get_Browser lookup as in TypedDataContext1, but on the read-only class, whose
            ' property has no setter.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly)),GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser", (BindingFlags.NonPublic  _
                                    Or (BindingFlags.Public Or BindingFlags.Instance)), Nothing, New Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As Global.UiPath.Core.UiElement
            ' Reads location 2 + offset through the read-only property.
            Return Me.Browser
        End Function

        Public Function ValueType___Expr3Get(  ) As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Double))(System.Linq.Expressions.Expression.[Call](Nothing,GetType(Global.System.Convert).GetMethod("ToDouble", (BindingFlags.Public Or (BindingFlags.NonPublic Or BindingFlags.[Static])), Nothing, New Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly)),GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic Or (BindingFlags.Public Or BindingFlags.Instance))))}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Double
            ' Every Integer converts to Double exactly, e.g. a TimeoutDesired of 30 gives 30.0.
            ' Zero and negative values pass through unchanged.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function

        Public Function ValueType___Expr5Get(  ) As Double
            Me.GetValueTypeValues
            ' After the refresh, a location value of 7 returns 7.0.
            Return Me.__Expr5Get
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' Closing message tree, built the same way as __Expr0GetTree.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("End downloading work items",GetType(String)),GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As Object
            ' The text that id 8 is matched on, without the surrounding quotes.
            Return "End downloading work items"
        End Function

        Public Function ValueType___Expr8Get(  ) As Object
            ' Same refresh as for id 0, even though the message reads no variable.
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function

        ''' <summary>
        ''' This class has only getters, so there is no SetValueTypeValues override.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' The value is read from 1 + offset. With four locations and the offset pushed down by
            ' TypedDataContext2_ForReadOnly, that is index 1.
            Me.TimeoutDesired = CType(Me.GetVariableValue((1 _
                            + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than three references return False before any index is read.
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With validateLocationCount True, the offset passed in is ignored and replaced by
                ' Count - 3. For example, three references give 0.
                offset = (locationReferences.Count - 3)
            End If
            ' Written before the checks below, so a failed Validate still leaves the count at 3
            ' for later constructors.
            Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3
            If (((locationReferences(offset).Name <> "ExtractedWorkItems")  _
                        OrElse (locationReferences(offset).Type IsNot GetType(Global.System.Data.DataTable)))) Then
                Return false
            End If
            If (((locationReferences((offset + 2)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.UiPath.Core.UiElement)))) Then
                Return false
            End If
            If (((locationReferences((offset + 1)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Integer)))) Then
                Return false
            End If
            ' The base receives the offset checked here, with its count test switched off.
            Return Download_all_work_items_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Extends TypedDataContext1 with a fourth variable, WSSessionData, for the scope where the
    ''' extracted table is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext2
        Inherits Download_all_work_items_Expressions_TypedDataContext1

        ''' <summary>
        ''' This level's offset. WSSessionData indexes from it, and the override passes it on to
        ''' TypedDataContext1.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 4 by Validate. The constructors subtract it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops TypedDataContext1's constructor from computing count - 3. Five locations
            ' give offset 1 here, where count - 3 would give 2.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Location-list form with the same count - 4 rule. For example, four locations give offset
        ''' 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor; the offset stays 0 at all three levels.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Location 3 + offset, typed Object, so no cast is applied.
        ''' </summary>
        Protected Property WSSessionData As Object
            Get
                Return Me.GetVariableValue((3 _
                            + Me.locationsOffset))
            End Get
            Set
                ' Writes location 3 + offset.
                Me.SetVariableValue((3 _
                                + (Me.locationsOffset)), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Identical body to the other cache helpers. It is called by the root class for id 7.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' The one offset flows through all three writable levels. With four locations it is 0
            ' everywhere, so Browser is at 2 and WSSessionData is at 3.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' The constant is typed as TypedDataContext2, but the getter is looked up on
            ' TypedDataContext1 because ExtractedWorkItems is declared there.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext2)),GetType(Download_all_work_items_Expressions_TypedDataContext1).GetMethod("get_ExtractedWorkItems", (BindingFlags.NonPublic Or (BindingFlags.Public Or BindingFlags.Instance)), Nothing, New Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Global.System.Data.DataTable
            ' Reads location 0 + offset through the inherited property. In a four-location scope
            ' that is index 0.
            Return Me.ExtractedWorkItems
        End Function

        Public Overloads Function ValueType___Expr7Get(  ) As Global.System.Data.DataTable
            ' TimeoutDesired is refreshed through TypedDataContext1's override, using the offset
            ' this class pushed down.
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As Global.System.Data.DataTable)
            ' Assigns through the inherited ExtractedWorkItems setter, at 0 + offset.
            Me.ExtractedWorkItems = value
        End Sub

        ''' <summary>
        ''' Same read, assign, write back order as ValueType___Expr2Set.
        ''' </summary>
        Public Overloads Sub ValueType___Expr7Set( ByVal value As Global.System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Checks WSSessionData at offset + 3 as exactly Object, then hands the same offset to
        ''' TypedDataContext1, which checks the first three. With four references the offset is 0.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With five references the offset is 1, so WSSessionData must be at index 4 and
                ' ExtractedWorkItems at index 1.
                offset = (locationReferences.Count - 4)
            End If
            ' Four rather than three, so constructors of this class place the offset one position
            ' earlier than TypedDataContext1 would for the same scope.
            Download_all_work_items_Expressions_TypedDataContext2.expectedLocationsCount = 4
            ' The declared type must be exactly Object. A variable declared as any other class
            ' fails.
            If (((locationReferences((offset + 3)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object)))) Then
                Return false
            End If
            ' Passing False skips TypedDataContext1's own count test and its Count - 3 offset,
            ' which would sit one position later than this layout needs.
            Return Download_all_work_items_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart for the four-variable scope. Id 6 is the only id that uses it, and it
    ''' reads only TimeoutDesired.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Private Class Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly
        Inherits Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' This level's offset. WSSessionData reads from it, and the override passes it on to
        ''' TypedDataContext1_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 4 by this class's Validate, separately from TypedDataContext2's field.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Subtracts 4 once after the base constructors ran with False. Four locations give offset
        ''' 0.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Location-list form used by the second InvokeExpression overload for id 6. The offset
        ''' rule is the same, count - 4.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset((locations.Count _
                                - Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Tree-only constructor; the offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property WSSessionData As Object
            Get
                ' Reads 3 + offset with no cast, returning whatever object the variable holds,
                ' Nothing included.
                Return Me.GetVariableValue((3 _
                            + Me.locationsOffset))
            End Get
        End Property

        Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Stores the value and then passes it to TypedDataContext1_ForReadOnly, whose
            ' GetValueTypeValues reads TimeoutDesired at 1 + offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' TimeoutDesired is declared on TypedDataContext1_ForReadOnly, so the field is looked
            ' up there while the constant is this derived instance.
            Dim expressionTree As System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Double))(System.Linq.Expressions.Expression.[Call](Nothing,GetType(Global.System.Convert).GetMethod("ToDouble", (BindingFlags.Public Or (BindingFlags.NonPublic Or BindingFlags.[Static])), Nothing, New Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly)),GetType(Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic Or (BindingFlags.Public Or BindingFlags.Instance))))}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As Double
            ' Same conversion as __Expr5Get, reading the inherited field. A refreshed value of 30
            ' gives 30.0.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function

        Public Overloads Function ValueType___Expr6Get(  ) As Double
            ' No GetValueTypeValues override exists at this level. The inherited one refreshes
            ' TimeoutDesired, the only value type copy in this chain.
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function

        ''' <summary>
        ''' Same layout check as TypedDataContext2.Validate, for the read only variant used by id 6.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount _
                        AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, six references give offset 2, which puts WSSessionData at index 5.
                offset = (locationReferences.Count - 4)
            End If
            ' Kept separate from TypedDataContext2's count, although both are 4. Constructors of
            ' this class read only this one.
            Download_all_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4
            If (((locationReferences((offset + 3)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object)))) Then
                Return false
            End If
            ' Hands over the same offset. TypedDataContext1_ForReadOnly then checks indexes offset
            ' to offset + 2 without running its own count test.
            Return Download_all_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
