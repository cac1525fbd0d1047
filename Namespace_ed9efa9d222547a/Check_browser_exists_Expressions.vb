' Evaluates a workflow's fifteen VB expressions through precompiled code instead of runtime
' compilation. CanExecuteExpression turns an expression's text, its reference flag and the visible
' variables into a numeric id. The InvokeExpression overloads, GetRequiredLocations and
' GetExpressionTreeForExpression then branch on that id. Each id is served by a nested
' data-context class that reads and writes workflow variables by their position in a location
' list. These classes form a read-write chain and a read-only chain, and each level adds variables
' at fixed indices. Validate must run before a context is built, because it sets the static
' expected count that the constructors use to work out the offset.
Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Resources
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Diagnostics
Imports Microsoft.VisualBasic


''' <summary>
''' Implements the compiled-expression root that the workflow runtime queries. An id returned by
''' CanExecuteExpression must select the same data-context class and expression number in both
''' InvokeExpression overloads, in GetRequiredLocations and in GetExpressionTreeForExpression.
''' Adding or renumbering an expression therefore means changing all five methods together, along
''' with the cache slot index used for that context class.
''' </summary>
Public Class Check_browser_exists_Expressions
    Implements ICompiledExpressionRoot
    
    ''' <summary>
    ''' Activity whose expressions this root serves. It is passed to every cache lookup and
    ''' GetLocation call, so cached contexts and locations are tied to it.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Result of CompiledDataContext.GetDataContextActivities. It stays Nothing until the first
    ''' InvokeExpression call that has an activity context, and is reused from then on. It is typed
    ''' Object because the code here only passes it back into the cache helper.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Never reassigned in this class, so every data-context lookup and cache call passes True.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Rejects Nothing up front, because every later cache lookup and location call uses the stored
    ''' root activity.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Reports that the expression texts compared in CanExecuteExpression are written in VB
        ' syntax.
        Return "VB"
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Computed lazily on the first call and reused for all later ids. The helper is called
        ' through the read-only base class, but each class's helper forwards the same arguments to
        ' the same base method.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Every branch follows one pattern: fetch the per-activity cache array of five slots,
        ' create the needed context in its fixed slot if that slot is empty, then call the
        ' context's value or location accessor. Slot 0 holds the read-only level-2 context, which
        ' is shared by ids 0, 1, 3, 4, 5, 9, 10 and 11.
        If (expressionId = 0) Then
            ' The final 5 is the number of cache slots. It matches the five distinct context
            ' classes used at runtime, which occupy slot indices 0 to 4 below.
            Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' The context is created only when its slot is empty, so repeated evaluations in the
            ' same activity context reuse it. Passing True makes the constructor compute the
            ' locations offset from the current location count.
            If (dataContexts(0) Is Nothing) Then
                dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Expression 0 reads the process's current directory. The ValueType wrapper first
            ' refreshes the cached value-type fields from the locations, then evaluates.
            Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        Else
            If (expressionId = 1) Then
                Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If (dataContexts(0) Is Nothing) Then
                    dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                ' Expression 1 yields the folder holding the assembly of a type looked up by name.
                ' __Expr1Get describes what happens when that type cannot be found.
                Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get()
            Else
                If (expressionId = 2) Then
                    ' Reference expressions need setters, so id 2 uses the read-write level-2
                    ' class in slot 1 rather than the read-only class in slot 0. Both classes
                    ' share the same cache array but never the same slot.
                    Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                    If (dataContexts(1) Is Nothing) Then
                        dataContexts(1) = New Check_browser_exists_Expressions_TypedDataContext2(locations, activityContext, true)
                    End If
                    With CType(dataContexts(1),Check_browser_exists_Expressions_TypedDataContext2)
                        ' GetLocation wraps the getter and setter delegates into a String location
                        ' the caller can assign through. Assigning through it changes the
                        ' process-wide current directory.
                        Return .GetLocation(Of Global.System.String)(AddressOf .ValueType___Expr2Get, AddressOf .ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
                    End With
                Else
                    If (expressionId = 3) Then
                        Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                        If (dataContexts(0) Is Nothing) Then
                            dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                        End If
                        ' Ids 3, 5, 9 and 10 return fixed message texts and read no variables, yet
                        ' they are still evaluated through the shared slot-0 context.
                        Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get()
                    Else
                        If (expressionId = 4) Then
                            Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                            If (dataContexts(0) Is Nothing) Then
                                dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                            End If
                            ' Expression 4 is True when the Browser variable, at index 2 past the
                            ' offset, holds Nothing.
                            Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
                        Else
                            If (expressionId = 5) Then
                                Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                If (dataContexts(0) Is Nothing) Then
                                    dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                End If
                                Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr5Get()
                            Else
                                If (expressionId = 6) Then
                                    Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                    If (dataContexts(1) Is Nothing) Then
                                        dataContexts(1) = New Check_browser_exists_Expressions_TypedDataContext2(locations, activityContext, true)
                                    End If
                                    With CType(dataContexts(1),Check_browser_exists_Expressions_TypedDataContext2)
                                        ' Id 6 exposes the Browser variable itself as a settable
                                        ' location of the UiElement type, so an activity can store
                                        ' an element into it.
                                        Return .GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf .ValueType___Expr6Get, AddressOf .ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
                                    End With
                                Else
                                    If (expressionId = 7) Then
                                        ' Only ids 7 and 8 use the level-3 read-only context in
                                        ' slot 2. That context requires WSSessionData at offset
                                        ' plus 4 in addition to the level-2 variables.
                                        Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                        If (dataContexts(2) Is Nothing) Then
                                            dataContexts(2) = New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                        End If
                                        ' ShouldMaximize is a Boolean cached in a field.
                                        ' ValueType___Expr7Get therefore refreshes it from
                                        ' location index 1 plus the offset before reading it.
                                        Return CType(dataContexts(2),Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr7Get()
                                    Else
                                        If (expressionId = 8) Then
                                            Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                            If (dataContexts(2) Is Nothing) Then
                                                dataContexts(2) = New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Return CType(dataContexts(2),Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr8Get()
                                        Else
                                            If (expressionId = 9) Then
                                                Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                If (dataContexts(0) Is Nothing) Then
                                                    dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                End If
                                                Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                    If (dataContexts(0) Is Nothing) Then
                                                        dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                    End If
                                                    Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                        If (dataContexts(0) Is Nothing) Then
                                                            dataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                        End If
                                                        ' Id 11 reads the ____currentDirectory____ workflow
                                                        ' variable at offset plus 3. Ids 0, 2 and 12 instead
                                                        ' read the process setting directly.
                                                        Return CType(dataContexts(0),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get()
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                            If (dataContexts(1) Is Nothing) Then
                                                                dataContexts(1) = New Check_browser_exists_Expressions_TypedDataContext2(locations, activityContext, true)
                                                            End If
                                                            With CType(dataContexts(1),Check_browser_exists_Expressions_TypedDataContext2)
                                                                ' Built exactly like id 2, using the same slot-1
                                                                ' context and the same getter and setter pattern.
                                                                Return .GetLocation(Of Global.System.String)(AddressOf .ValueType___Expr12Get, AddressOf .ValueType___Expr12Set, expressionId, Me.rootActivity, activityContext)
                                                            End With
                                                        Else
                                                            If (expressionId = 13) Then
                                                                ' Ids 13 and 14 use level-4 contexts in slots 3 and
                                                                ' 4. Level 4 adds no variable, but each level-4
                                                                ' class keeps its own static expected count and its
                                                                ' own offset field.
                                                                Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                                If (dataContexts(3) Is Nothing) Then
                                                                    dataContexts(3) = New Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                                                End If
                                                                Return CType(dataContexts(3),Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr13Get()
                                                            Else
                                                                If (expressionId = 14) Then
                                                                    Dim dataContexts() As CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                                                                    If (dataContexts(4) Is Nothing) Then
                                                                        dataContexts(4) = New Check_browser_exists_Expressions_TypedDataContext4(locations, activityContext, true)
                                                                    End If
                                                                    With CType(dataContexts(4),Check_browser_exists_Expressions_TypedDataContext4)
                                                                        ' Setting through this location writes
                                                                        ' Environment.CurrentDirectory, not the
                                                                        ' ____currentDirectory____ variable that id 13
                                                                        ' reads.
                                                                        Return .GetLocation(Of Global.System.String)(AddressOf .ValueType___Expr14Get, AddressOf .ValueType___Expr14Set, expressionId, Me.rootActivity, activityContext)
                                                                    End With
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Any id outside 0 to 14, including the -1 that a failed CanExecuteExpression produces,
        ' falls through every branch and yields Nothing.
        Return Nothing
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' This overload receives actual Location objects and no activity context. It therefore
        ' builds a fresh context on each call with no caching, while mapping each id to the same
        ' class and accessor as the other overload.
        If (expressionId = 0) Then
            ' Passing True still derives the offset as locations.Count minus the class's static
            ' expected count, so that class's Validate must already have run.
            Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get()
        Else
            If (expressionId = 1) Then
                Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return dataContext.ValueType___Expr1Get()
            Else
                If (expressionId = 2) Then
                    Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2(locations, true)
                    ' Without an activity context, GetLocation receives only the getter and setter
                    ' delegates.
                    Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
                Else
                    If (expressionId = 3) Then
                        Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                        Return dataContext.ValueType___Expr3Get()
                    Else
                        If (expressionId = 4) Then
                            Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                            Return dataContext.ValueType___Expr4Get()
                        Else
                            If (expressionId = 5) Then
                                Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                Return dataContext.ValueType___Expr5Get()
                            Else
                                If (expressionId = 6) Then
                                    Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2(locations, true)
                                    ' Same settable Browser location as id 6, built over the
                                    ' supplied locations.
                                    Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
                                Else
                                    If (expressionId = 7) Then
                                        Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                        Return dataContext.ValueType___Expr7Get()
                                    Else
                                        If (expressionId = 8) Then
                                            Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                            Return dataContext.ValueType___Expr8Get()
                                        Else
                                            If (expressionId = 9) Then
                                                Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                Return dataContext.ValueType___Expr9Get()
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                    Return dataContext.ValueType___Expr10Get()
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                        Return dataContext.ValueType___Expr11Get()
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext2(locations, true)
                                                            Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set)
                                                        Else
                                                            If (expressionId = 13) Then
                                                                Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                                                Return dataContext.ValueType___Expr13Get()
                                                            Else
                                                                If (expressionId = 14) Then
                                                                    Dim dataContext As New Check_browser_exists_Expressions_TypedDataContext4(locations, true)
                                                                    Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set)
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Unknown ids yield Nothing here as well.
        Return Nothing
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Checks run in order and the first match wins. The text must equal the expression
        ' exactly, the reference flag must match, and the visible locations must pass the chosen
        ' class's Validate. That Validate also sets the static expected counts the constructors
        ' later rely on. On success, the id is returned through the ByRef argument.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                    AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 0
            Return true
        Else
            ' Doubled quotes inside this literal stand for quote characters in the expression
            ' text. The literal is split and joined with & only to shorten the line.
            If ((isReference = false)  _
                        AndAlso ((expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Gene"& _ 
                            "ral.Check_browser_exists, UiPath.VelriRen"").Assembly.Location).Dir"& _ 
                            "ectory.FullName")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                expressionId = 1
                Return true
            Else
                ' The same text as id 0, but requested as a reference, resolves to id 2, because a
                ' reference needs the read-write class that provides a setter.
                If ((isReference = true)  _
                            AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                            AndAlso Check_browser_exists_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                    expressionId = 2
                    Return true
                Else
                    ' Texts wrapped in doubled quotes are VB string literals, so the comparison is
                    ' against the quoted form with its quotes included.
                    If ((isReference = false)  _
                                AndAlso ((expressionText = """Start check if the browser already exists""")  _
                                AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                        expressionId = 3
                        Return true
                    Else
                        ' Id 4 needs Browser at offset plus 2 with the UiElement type. The level-2
                        ' Validate checks this by delegating to level 1.
                        If ((isReference = false)  _
                                    AndAlso ((expressionText = "Browser is Nothing")  _
                                    AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                            expressionId = 4
                            Return true
                        Else
                            If ((isReference = false)  _
                                        AndAlso ((expressionText = """Create browser""")  _
                                        AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                expressionId = 5
                                Return true
                            Else
                                ' Browser as a reference maps to id 6. As a value, no branch
                                ' matches it, so the method falls through and returns False.
                                If ((isReference = true)  _
                                            AndAlso ((expressionText = "Browser")  _
                                            AndAlso Check_browser_exists_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                    expressionId = 6
                                    Return true
                                Else
                                    ' ShouldMaximize and the next literal go through the level-3
                                    ' chain. They match only when at least five locations are
                                    ' visible and the last of them is WSSessionData of type
                                    ' Object.
                                    If ((isReference = false)  _
                                                AndAlso ((expressionText = "ShouldMaximize")  _
                                                AndAlso Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((isReference = false)  _
                                                    AndAlso ((expressionText = """Do not maximize browser""")  _
                                                    AndAlso Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
                                            expressionId = 8
                                            Return true
                                        Else
                                            If ((isReference = false)  _
                                                        AndAlso ((expressionText = """Browser already exists""")  _
                                                        AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                expressionId = 9
                                                Return true
                                            Else
                                                If ((isReference = false)  _
                                                            AndAlso ((expressionText = """End check if the browser already exists""")  _
                                                            AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                    expressionId = 10
                                                    Return true
                                                Else
                                                    ' Because checks run in order, this branch is tried
                                                    ' before id 13, which has the same text and flag but
                                                    ' validates through the level-4 read-only class.
                                                    If ((isReference = false)  _
                                                                AndAlso ((expressionText = "____currentDirectory____")  _
                                                                AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                        expressionId = 11
                                                        Return true
                                                    Else
                                                        If ((isReference = true)  _
                                                                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                                                                    AndAlso Check_browser_exists_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                                            expressionId = 12
                                                            Return true
                                                        Else
                                                            If ((isReference = false)  _
                                                                        AndAlso ((expressionText = "____currentDirectory____")  _
                                                                        AndAlso Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                                                expressionId = 13
                                                                Return true
                                                            Else
                                                                If ((isReference = true)  _
                                                                            AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                                                                            AndAlso Check_browser_exists_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
                                                                    expressionId = 14
                                                                    Return true
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' No branch matched. The -1 marks the id as invalid, and False reports that this root
        ' cannot evaluate the text.
        expressionId = -1
        Return false
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Lists the variable names each id reads or writes. Ids that use only literals or
        ' Environment.CurrentDirectory return an empty list, and so does any unknown id.
        Dim names As List(Of String) = New List(Of String)()
        ' Expression 4 compares Browser with Nothing, and id 6 exposes Browser as a location, so
        ' both ids need that variable.
        If (expressionId = 4) Then
            names.Add("Browser")
        End If
        If (expressionId = 6) Then
            names.Add("Browser")
        End If
        ' Id 7 reads ShouldMaximize. Id 8 runs in the same context but is a literal, so it needs
        ' no variable.
        If (expressionId = 7) Then
            names.Add("ShouldMaximize")
        End If
        ' Ids 11 and 13 read the ____currentDirectory____ variable. Ids 2, 12 and 14 touch the
        ' process setting instead, so they list nothing.
        If (expressionId = 11) Then
            names.Add("____currentDirectory____")
        End If
        If (expressionId = 13) Then
            names.Add("____currentDirectory____")
        End If
        Return names
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Global.System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Builds a context from references only, which leaves the offset at its default of zero,
        ' and returns that context's expression tree for the id. The class chosen for each id
        ' matches the one InvokeExpression uses.
        If (expressionId = 0) Then
            Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Return (New Check_browser_exists_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Return (New Check_browser_exists_Expressions_TypedDataContext2(locationReferences)).__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Return (New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Return (New Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr8GetTree
                                        Else
                                            If (expressionId = 9) Then
                                                Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
                                            Else
                                                If (expressionId = 10) Then
                                                    Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
                                                Else
                                                    If (expressionId = 11) Then
                                                        Return (New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr11GetTree
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Return (New Check_browser_exists_Expressions_TypedDataContext2(locationReferences)).__Expr12GetTree
                                                        Else
                                                            If (expressionId = 13) Then
                                                                Return (New Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr13GetTree
                                                            Else
                                                                If (expressionId = 14) Then
                                                                    Return (New Check_browser_exists_Expressions_TypedDataContext4(locationReferences)).__Expr14GetTree
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Unknown ids produce Nothing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Base of the read-write chain. It declares no variables, expects none, and supplies the
    ''' offset, cache and validation plumbing that each higher level shadows.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext0
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Shift added to this level's variable indices. Each level keeps its own private copy, and
        ''' the SetLocationsOffset chain keeps all copies equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Number of locations this level expects at the end of the list. Validate sets it as a
        ''' side effect and the constructors read it, so the value is shared by all instances of the
        ''' class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Runtime constructor. When asked, it sets the offset to the location count minus the
        ''' expected count, so variables are addressed relative to the trailing expected locations.
        ''' For example, 6 locations with an expected count of 4 give offset 2.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule as the other runtime constructor, applied to a list of actual Location
        ''' objects.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only constructor used when building expression trees. It computes no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. InvokeExpression calls the read-only copy of this helper.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Every class in both chains has an identical forwarding helper, so the class
        ''' InvokeExpression calls it through does not change the returned array.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Declared Overridable, but each subclass shadows it rather than overriding it. A
        ''' constructor's Me.SetLocationsOffset therefore binds to its own class's version, which
        ''' then calls down the chain to this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Root of the validation chain. With no variables to check, it only records an expected
        ''' count of 0. A list count is never below zero, so this level accepts any list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Recorded even though no variable needs it, so a level-0 context's offset would equal
            ' the full location count.
            Check_browser_exists_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only chain, matching TypedDataContext0. Contexts built on this chain expose
    ''' properties without setters.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Private offset for this level, kept in step by the SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Expected location count for this level, written by Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Like the read-write root, it records 0 and accepts any list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' First level with variables. It places URL at index 0, ShouldMaximize at 1 and Browser at 2,
    ''' each relative to the offset, for three expected locations in all.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext1
        Inherits Check_browser_exists_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Shadows the base class's private offset. This level's properties and its
        ''' GetValueTypeValues use this copy.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Cached copy of the Boolean variable at offset plus 1. GetValueTypeValues fills it and
        ''' SetValueTypeValues writes it back, so it is current only between those calls.
        ''' </summary>
        Protected ShouldMaximize As Boolean
        
        ''' <summary>
        ''' Passes False to the base so that only the most derived constructor computes the offset.
        ''' That class's SetLocationsOffset then pushes the same value down through every level.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the location at offset plus 0 on each access, so a String variable
        ''' needs no cached copy.
        ''' </summary>
        Protected Property URL() As String
            Get
                ' The cast to String assumes the location holds a String or Nothing, which
                ' Validate enforced by checking the declared type.
                Return CType(GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
            Set
                SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Browser lives at offset plus 2. With four locations and offset 0, that is the third
        ''' location in the list.
        ''' </summary>
        Protected Property Browser() As Global.UiPath.Core.UiElement
            Get
                Return CType(GetVariableValue((2 + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
            Set
                SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset for this level, then hands the same value to the base so that all
        ''' levels address the same window of locations.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Copies the Boolean at offset plus 1 into ShouldMaximize before an expression runs. No
        ''' subclass overrides this, so every level's ValueType wrappers end up here.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.ShouldMaximize = CType(GetVariableValue((1 + Me.locationsOffset)),Boolean)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes the field back after a setter runs, so a change made through a location persists
        ''' in the workflow variable.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            SetVariableValue((1 + Me.locationsOffset), Me.ShouldMaximize)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the last three visible locations. With validateLocationCount True, the window
        ''' starts at Count minus 3, so five references give offset 2. When a higher level calls
        ''' with False, the offset it passes in is used unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' Recorded before the name checks, so it is set even if validation then fails.
            Check_browser_exists_Expressions_TypedDataContext1.expectedLocationsCount = 3
            ' Name and type must both match at each index. A renamed or retyped workflow variable
            ' leaves the whole expression unmatched.
            If ((locationReferences((offset + 0)).Name <> "URL")  _
                        OrElse (locationReferences((offset + 0)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 2)).Type <> GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "ShouldMaximize")  _
                        OrElse (locationReferences((offset + 1)).Type <> GetType(Boolean))) Then
                Return false
            End If
            ' Delegates with False so that the base inspects the same window instead of
            ' recomputing its own.
            Return Check_browser_exists_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of level 1, with the same indices and checks. Its properties have no
    ''' setters, and ShouldMaximize is never written back.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly
        Inherits Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Refreshed by GetValueTypeValues before each evaluation. It is only read, never saved
        ''' back to the location.
        ''' </summary>
        Protected ShouldMaximize As Boolean
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only view of the String at offset plus 0.
        ''' </summary>
        Protected ReadOnly Property URL() As String
            Get
                Return CType(GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property Browser() As Global.UiPath.Core.UiElement
            Get
                Return CType(GetVariableValue((2 + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Refreshes the Boolean at offset plus 1. This chain has no matching SetValueTypeValues
        ''' override, because nothing in it writes.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.ShouldMaximize = CType(GetVariableValue((1 + Me.locationsOffset)),Boolean)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same three-location window and checks as the read-write level 1.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3
            If ((locationReferences((offset + 0)).Name <> "URL")  _
                        OrElse (locationReferences((offset + 0)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 2)).Type <> GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "ShouldMaximize")  _
                        OrElse (locationReferences((offset + 1)).Type <> GetType(Boolean))) Then
                Return false
            End If
            Return Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Level 2 adds ____currentDirectory____ at offset plus 3, for four expected locations. It
    ''' holds the settable expressions 2, 6 and 12, served from cache slot 1.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext2
        Inherits Check_browser_exists_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' String variable at offset plus 3, read and written through its location on each access.
        ''' </summary>
        Protected Property ____currentDirectory____() As String
            Get
                Return CType(GetVariableValue((3 + Me.locationsOffset)),String)
            End Get
            Set
                SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Expression-tree form of expression 2, passed through the inherited RewriteExpressionTree
        ''' and returned by GetExpressionTreeForExpression.
        ''' </summary>
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this one-line body.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        ''' <summary>
        ''' Wrapper pattern used for every id: refresh the value-type fields first, then evaluate
        ''' the raw expression.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As String)
            ' Assigning Environment.CurrentDirectory changes the working directory of the whole
            ' process, not just this workflow.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        ''' <summary>
        ''' The order matters: load the value-type fields, run the assignment, then save them back,
        ''' so the cached ShouldMaximize is written back as it stands after the assignment.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' The tree for id 6 references the Browser property, so it depends on that variable's
        ''' location reference.
        ''' </summary>
        Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr6Get() As Global.UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr6Get() As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr6Set(ByVal value As Global.UiPath.Core.UiElement)
            Me.Browser = value
        End Sub
        
        ''' <summary>
        ''' Assigning Browser writes the location at offset plus 2 immediately. The surrounding Get
        ''' and Set calls only move ShouldMaximize.
        ''' </summary>
        Public Sub ValueType___Expr6Set(ByVal value As Global.UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr6Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 12, the same current-directory access as id 2.
        ''' </summary>
        Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr12Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr12Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr12Set(ByVal value As String)
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and save sequence as ValueType___Expr2Set.
        ''' </summary>
        Public Sub ValueType___Expr12Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr12Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Uses a four-location window. For example, six references give offset 2, so
        ''' ____currentDirectory____ must be the sixth location and URL the third. Fewer than four
        ''' references return False at once.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            ' Set before the checks. This class's constructors read it later to compute the
            ' offset.
            Check_browser_exists_Expressions_TypedDataContext2.expectedLocationsCount = 4
            If ((locationReferences((offset + 3)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 3)).Type <> GetType(String))) Then
                Return false
            End If
            ' Then checks URL, ShouldMaximize and Browser in the same window by delegating to
            ' level 1.
            Return Check_browser_exists_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 2, with the same four variables. It holds the value expressions 0, 1, 3, 4,
    ''' 5, 9, 10 and 11, all used through cache slot 0.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly
        Inherits Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only view of the variable at offset plus 3.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                Return CType(GetVariableValue((3 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of the process current-directory read.
        ''' </summary>
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr0Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        ''' <summary>
        ''' Refreshes the value-type fields first, even though this expression reads none of them.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() (New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.General.Check_browser_exists, UiPath.ACME_ObjectReposit"& _ 
                        "ory").Assembly.Location)).Directory.FullName
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            ' Finds a type by its assembly-qualified name, takes its assembly's file path, and
            ' returns the containing folder. If the type cannot be found, Type.GetType returns
            ' Nothing and the .Assembly access throws.
            Return (New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.General.Check_browser_exists, UiPath.ACME_ObjectReposit"& _ 
                        "ory").Assembly.Location)).Directory.FullName
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            ' Literal message texts are typed Object, so callers receive the String as an Object.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("Start check if the browser already exists",Object)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr3Get() As Object
            Return "Start check if the browser already exists"
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree compares the Browser property with Nothing, so it depends on the Browser
            ' location reference.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() (Me.Browser Is Nothing)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr4Get() As Boolean
            ' True only when no element is stored. Any stored element gives False.
            Return (Me.Browser Is Nothing)
        End Function
        
        Public Function ValueType___Expr4Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("Create browser",Object)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr5Get() As Object
            Return "Create browser"
        End Function
        
        Public Function ValueType___Expr5Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("Browser already exists",Object)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr9Get() As Object
            Return "Browser already exists"
        End Function
        
        Public Function ValueType___Expr9Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("End check if the browser already exists",Object)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr10Get() As Object
            Return "End check if the browser already exists"
        End Function
        
        Public Function ValueType___Expr10Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            ' Reads the workflow variable, not the process setting, so it returns the value last
            ' stored in the workflow.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Me.____currentDirectory____
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr11Get() As String
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr11Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        ''' <summary>
        ''' Same four-location window as the read-write level 2.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences((offset + 3)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 3)).Type <> GetType(String))) Then
                Return false
            End If
            Return Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Level 3 adds WSSessionData of type Object at offset plus 4, expecting five locations. The
    ''' read-write form defines no expressions of its own.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext3
        Inherits Check_browser_exists_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Typed Object, so values pass through without a cast.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                Return GetVariableValue((4 + Me.locationsOffset))
            End Get
            Set
                SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Uses a five-location window: five references give offset 0, and seven give offset 2.
        ''' Fewer than five return False.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Check_browser_exists_Expressions_TypedDataContext3.expectedLocationsCount = 5
            ' The declared type must be exactly Object, so a variable declared with any other type
            ' fails the check.
            If ((locationReferences((offset + 4)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 4)).Type <> GetType(Object))) Then
                Return false
            End If
            Return Check_browser_exists_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 3, serving ids 7 and 8 from cache slot 2.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly
        Inherits Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return GetVariableValue((4 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree reads the ShouldMaximize field, which is why GetRequiredLocations lists that
        ''' variable for id 7.
        ''' </summary>
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() Me.ShouldMaximize
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr7Get() As Boolean
            ' Returns the cached field, which is current only after GetValueTypeValues. Calling
            ' this directly instead of through the wrapper can return a value not yet loaded from
            ' the location.
            Return Me.ShouldMaximize
        End Function
        
        Public Function ValueType___Expr7Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("Do not maximize browser",Object)
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr8Get() As Object
            Return "Do not maximize browser"
        End Function
        
        Public Function ValueType___Expr8Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        ''' <summary>
        ''' Checks WSSessionData first, then the level-2 read-only variables in the same window.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Check_browser_exists_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences((offset + 4)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 4)).Type <> GetType(Object))) Then
                Return false
            End If
            Return Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Level 4 extends level 2 directly, skipping level 3. It adds no variables, expects four
    ''' locations, and serves id 14 from cache slot 4.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext4
        Inherits Check_browser_exists_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of id 14, the same current-directory access as ids 2 and 12.
        ''' </summary>
        Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr14Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr14Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr14Set(ByVal value As String)
            ' Same process-wide assignment as ids 2 and 12.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and save sequence as the level-2 setters, so ShouldMaximize is written
        ''' back afterwards.
        ''' </summary>
        Public Sub ValueType___Expr14Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr14Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Adds nothing beyond the count test. With four expected locations, its window and checks
        ''' are those of level 2.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Check_browser_exists_Expressions_TypedDataContext4.expectedLocationsCount = 4
            Return Check_browser_exists_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only level 4, serving id 13 from cache slot 3.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly
        Inherits Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Reads the same variable as id 11, but through the level-4 read-only context.
        ''' </summary>
        Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Me.____currentDirectory____
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr13Get() As String
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr13Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        ''' <summary>
        ''' Applies the count test and computes the offset, then runs the level-2 read-only checks
        ''' on the same window.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Check_browser_exists_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 4
            Return Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
